<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DomainOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("mydomain.com")
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("www.mydomain.com")
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("http://www.mydomain.com")
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("www.mydomain")
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("www mydomain com")
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("wwwmydomaincom")
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("mydomain")
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("http www mydomain com")
        Me.lvwDomainFormats = New System.Windows.Forms.ListView
        Me.SuspendLayout()
        '
        'lvwDomainFormats
        '
        Me.lvwDomainFormats.CheckBoxes = True
        Me.lvwDomainFormats.Dock = System.Windows.Forms.DockStyle.Fill
        ListViewItem1.Checked = True
        ListViewItem1.StateImageIndex = 1
        ListViewItem1.Tag = "mydomain.com"
        ListViewItem2.Checked = True
        ListViewItem2.StateImageIndex = 1
        ListViewItem2.Tag = "www.mydomain.com"
        ListViewItem3.Checked = True
        ListViewItem3.StateImageIndex = 1
        ListViewItem3.Tag = "http://www.mydomain.com"
        ListViewItem4.Checked = True
        ListViewItem4.StateImageIndex = 1
        ListViewItem4.Tag = "www.mydomain"
        ListViewItem5.Checked = True
        ListViewItem5.StateImageIndex = 1
        ListViewItem5.Tag = "www mydomain com"
        ListViewItem6.Checked = True
        ListViewItem6.StateImageIndex = 1
        ListViewItem6.Tag = "wwwmydomaincom"
        ListViewItem7.Checked = True
        ListViewItem7.StateImageIndex = 1
        ListViewItem7.Tag = "mydomain"
        ListViewItem8.Checked = True
        ListViewItem8.StateImageIndex = 1
        ListViewItem8.Tag = "http www mydomain com"
        Me.lvwDomainFormats.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8})
        Me.lvwDomainFormats.Location = New System.Drawing.Point(0, 0)
        Me.lvwDomainFormats.Name = "lvwDomainFormats"
        Me.lvwDomainFormats.Size = New System.Drawing.Size(228, 157)
        Me.lvwDomainFormats.TabIndex = 1
        Me.lvwDomainFormats.UseCompatibleStateImageBehavior = False
        Me.lvwDomainFormats.View = System.Windows.Forms.View.List
        '
        'DomainOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(228, 157)
        Me.Controls.Add(Me.lvwDomainFormats)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "DomainOptions"
        Me.Text = "Domain Options"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lvwDomainFormats As System.Windows.Forms.ListView
End Class
