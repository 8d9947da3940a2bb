<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.splitMain = New System.Windows.Forms.SplitContainer
        Me.lblExample = New System.Windows.Forms.Label
        Me.lblUrlFormat = New System.Windows.Forms.Label
        Me.txtUrlFormat = New System.Windows.Forms.TextBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BusinessOpportunitiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GreatHostingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HealthBenefitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SendFeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.splitKeyword = New System.Windows.Forms.SplitContainer
        Me.txtKeywords = New System.Windows.Forms.TextBox
        Me.mnuTextUrls = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuSelectAllTextUrls = New System.Windows.Forms.ToolStripMenuItem
        Me.panelKeywords = New System.Windows.Forms.Panel
        Me.lblTitleKeywords = New System.Windows.Forms.Label
        Me.splitResults = New System.Windows.Forms.SplitContainer
        Me.txtListingNames = New System.Windows.Forms.TextBox
        Me.mnuListingNames = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuSelectAllListingNames = New System.Windows.Forms.ToolStripMenuItem
        Me.panelListingNames = New System.Windows.Forms.Panel
        Me.lblTitleListingName = New System.Windows.Forms.Label
        Me.txtURLs = New System.Windows.Forms.TextBox
        Me.panelUrls = New System.Windows.Forms.Panel
        Me.lblTitleUrl = New System.Windows.Forms.Label
        Me.pnlCommands = New System.Windows.Forms.Panel
        Me.btnClearResults = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnKeywordsGo = New System.Windows.Forms.Button
        Me.btnDomainMix = New System.Windows.Forms.Button
        Me.btnDomainOptions = New System.Windows.Forms.Button
        Me.TheVeldaRio = New System.Windows.Forms.ToolStripMenuItem
        Me.splitMain.Panel1.SuspendLayout()
        Me.splitMain.Panel2.SuspendLayout()
        Me.splitMain.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.splitKeyword.Panel1.SuspendLayout()
        Me.splitKeyword.Panel2.SuspendLayout()
        Me.splitKeyword.SuspendLayout()
        Me.mnuTextUrls.SuspendLayout()
        Me.panelKeywords.SuspendLayout()
        Me.splitResults.Panel1.SuspendLayout()
        Me.splitResults.Panel2.SuspendLayout()
        Me.splitResults.SuspendLayout()
        Me.mnuListingNames.SuspendLayout()
        Me.panelListingNames.SuspendLayout()
        Me.panelUrls.SuspendLayout()
        Me.pnlCommands.SuspendLayout()
        Me.SuspendLayout()
        '
        'splitMain
        '
        Me.splitMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitMain.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.splitMain.Location = New System.Drawing.Point(0, 0)
        Me.splitMain.Name = "splitMain"
        Me.splitMain.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitMain.Panel1
        '
        Me.splitMain.Panel1.Controls.Add(Me.lblExample)
        Me.splitMain.Panel1.Controls.Add(Me.lblUrlFormat)
        Me.splitMain.Panel1.Controls.Add(Me.txtUrlFormat)
        Me.splitMain.Panel1.Controls.Add(Me.MenuStrip1)
        Me.splitMain.Panel1MinSize = 90
        '
        'splitMain.Panel2
        '
        Me.splitMain.Panel2.Controls.Add(Me.splitKeyword)
        Me.splitMain.Panel2.Controls.Add(Me.pnlCommands)
        Me.splitMain.Size = New System.Drawing.Size(611, 392)
        Me.splitMain.SplitterDistance = 90
        Me.splitMain.TabIndex = 0
        '
        'lblExample
        '
        Me.lblExample.AutoSize = True
        Me.lblExample.Location = New System.Drawing.Point(35, 57)
        Me.lblExample.Name = "lblExample"
        Me.lblExample.Size = New System.Drawing.Size(308, 13)
        Me.lblExample.TabIndex = 21
        Me.lblExample.Text = "example: http://www.mysite.example/{keyword}/{expanded}.html"
        '
        'lblUrlFormat
        '
        Me.lblUrlFormat.AutoSize = True
        Me.lblUrlFormat.Location = New System.Drawing.Point(10, 37)
        Me.lblUrlFormat.Name = "lblUrlFormat"
        Me.lblUrlFormat.Size = New System.Drawing.Size(67, 13)
        Me.lblUrlFormat.TabIndex = 20
        Me.lblUrlFormat.Text = "URL Format:"
        '
        'txtUrlFormat
        '
        Me.txtUrlFormat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUrlFormat.Location = New System.Drawing.Point(83, 34)
        Me.txtUrlFormat.Name = "txtUrlFormat"
        Me.txtUrlFormat.Size = New System.Drawing.Size(519, 20)
        Me.txtUrlFormat.TabIndex = 19
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(611, 24)
        Me.MenuStrip1.TabIndex = 22
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TheVeldaRio, Me.BusinessOpportunitiesToolStripMenuItem, Me.GreatHostingToolStripMenuItem, Me.HealthBenefitsToolStripMenuItem, Me.SendFeedbackToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'BusinessOpportunitiesToolStripMenuItem
        '
        Me.BusinessOpportunitiesToolStripMenuItem.Name = "BusinessOpportunitiesToolStripMenuItem"
        Me.BusinessOpportunitiesToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.BusinessOpportunitiesToolStripMenuItem.Text = "Work Anywhere Group"
        '
        'GreatHostingToolStripMenuItem
        '
        Me.GreatHostingToolStripMenuItem.Name = "GreatHostingToolStripMenuItem"
        Me.GreatHostingToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.GreatHostingToolStripMenuItem.Text = "Web Hosting Solutions"
        '
        'HealthBenefitsToolStripMenuItem
        '
        Me.HealthBenefitsToolStripMenuItem.Name = "HealthBenefitsToolStripMenuItem"
        Me.HealthBenefitsToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.HealthBenefitsToolStripMenuItem.Text = "Need Dental Benefits?"
        '
        'SendFeedbackToolStripMenuItem
        '
        Me.SendFeedbackToolStripMenuItem.Name = "SendFeedbackToolStripMenuItem"
        Me.SendFeedbackToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.SendFeedbackToolStripMenuItem.Text = "Send Feedback"
        '
        'splitKeyword
        '
        Me.splitKeyword.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitKeyword.Location = New System.Drawing.Point(0, 0)
        Me.splitKeyword.Name = "splitKeyword"
        '
        'splitKeyword.Panel1
        '
        Me.splitKeyword.Panel1.Controls.Add(Me.txtKeywords)
        Me.splitKeyword.Panel1.Controls.Add(Me.panelKeywords)
        Me.splitKeyword.Panel1MinSize = 100
        '
        'splitKeyword.Panel2
        '
        Me.splitKeyword.Panel2.Controls.Add(Me.splitResults)
        Me.splitKeyword.Size = New System.Drawing.Size(611, 269)
        Me.splitKeyword.SplitterDistance = 201
        Me.splitKeyword.TabIndex = 1
        '
        'txtKeywords
        '
        Me.txtKeywords.ContextMenuStrip = Me.mnuTextUrls
        Me.txtKeywords.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtKeywords.Location = New System.Drawing.Point(0, 0)
        Me.txtKeywords.Multiline = True
        Me.txtKeywords.Name = "txtKeywords"
        Me.txtKeywords.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtKeywords.Size = New System.Drawing.Size(201, 269)
        Me.txtKeywords.TabIndex = 3
        '
        'mnuTextUrls
        '
        Me.mnuTextUrls.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSelectAllTextUrls})
        Me.mnuTextUrls.Name = "ContextMenuStrip1"
        Me.mnuTextUrls.Size = New System.Drawing.Size(217, 26)
        '
        'mnuSelectAllTextUrls
        '
        Me.mnuSelectAllTextUrls.Name = "mnuSelectAllTextUrls"
        Me.mnuSelectAllTextUrls.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuSelectAllTextUrls.Size = New System.Drawing.Size(216, 22)
        Me.mnuSelectAllTextUrls.Text = "Select and Copy All"
        '
        'panelKeywords
        '
        Me.panelKeywords.Controls.Add(Me.lblTitleKeywords)
        Me.panelKeywords.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelKeywords.Location = New System.Drawing.Point(0, 0)
        Me.panelKeywords.Name = "panelKeywords"
        Me.panelKeywords.Size = New System.Drawing.Size(201, 25)
        Me.panelKeywords.TabIndex = 0
        '
        'lblTitleKeywords
        '
        Me.lblTitleKeywords.AutoSize = True
        Me.lblTitleKeywords.Location = New System.Drawing.Point(3, 9)
        Me.lblTitleKeywords.Name = "lblTitleKeywords"
        Me.lblTitleKeywords.Size = New System.Drawing.Size(153, 13)
        Me.lblTitleKeywords.TabIndex = 2
        Me.lblTitleKeywords.Text = "Keywords/Domains  {keyword}"
        '
        'splitResults
        '
        Me.splitResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitResults.Location = New System.Drawing.Point(0, 0)
        Me.splitResults.Name = "splitResults"
        '
        'splitResults.Panel1
        '
        Me.splitResults.Panel1.Controls.Add(Me.txtListingNames)
        Me.splitResults.Panel1.Controls.Add(Me.panelListingNames)
        Me.splitResults.Panel1MinSize = 100
        '
        'splitResults.Panel2
        '
        Me.splitResults.Panel2.Controls.Add(Me.txtURLs)
        Me.splitResults.Panel2.Controls.Add(Me.panelUrls)
        Me.splitResults.Size = New System.Drawing.Size(406, 269)
        Me.splitResults.SplitterDistance = 194
        Me.splitResults.TabIndex = 0
        '
        'txtListingNames
        '
        Me.txtListingNames.ContextMenuStrip = Me.mnuListingNames
        Me.txtListingNames.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtListingNames.Location = New System.Drawing.Point(0, 0)
        Me.txtListingNames.Multiline = True
        Me.txtListingNames.Name = "txtListingNames"
        Me.txtListingNames.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtListingNames.Size = New System.Drawing.Size(194, 269)
        Me.txtListingNames.TabIndex = 4
        '
        'mnuListingNames
        '
        Me.mnuListingNames.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSelectAllListingNames})
        Me.mnuListingNames.Name = "ContextMenuStrip1"
        Me.mnuListingNames.Size = New System.Drawing.Size(217, 26)
        '
        'mnuSelectAllListingNames
        '
        Me.mnuSelectAllListingNames.Name = "mnuSelectAllListingNames"
        Me.mnuSelectAllListingNames.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuSelectAllListingNames.Size = New System.Drawing.Size(216, 22)
        Me.mnuSelectAllListingNames.Text = "Select and Copy All"
        '
        'panelListingNames
        '
        Me.panelListingNames.Controls.Add(Me.lblTitleListingName)
        Me.panelListingNames.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelListingNames.Location = New System.Drawing.Point(0, 0)
        Me.panelListingNames.Name = "panelListingNames"
        Me.panelListingNames.Size = New System.Drawing.Size(194, 25)
        Me.panelListingNames.TabIndex = 1
        '
        'lblTitleListingName
        '
        Me.lblTitleListingName.AutoSize = True
        Me.lblTitleListingName.Location = New System.Drawing.Point(3, 9)
        Me.lblTitleListingName.Name = "lblTitleListingName"
        Me.lblTitleListingName.Size = New System.Drawing.Size(116, 13)
        Me.lblTitleListingName.TabIndex = 2
        Me.lblTitleListingName.Text = "Expanded  {expanded}"
        '
        'txtURLs
        '
        Me.txtURLs.ContextMenuStrip = Me.mnuTextUrls
        Me.txtURLs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtURLs.Location = New System.Drawing.Point(0, 0)
        Me.txtURLs.Multiline = True
        Me.txtURLs.Name = "txtURLs"
        Me.txtURLs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtURLs.Size = New System.Drawing.Size(208, 269)
        Me.txtURLs.TabIndex = 4
        '
        'panelUrls
        '
        Me.panelUrls.Controls.Add(Me.lblTitleUrl)
        Me.panelUrls.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelUrls.Location = New System.Drawing.Point(0, 0)
        Me.panelUrls.Name = "panelUrls"
        Me.panelUrls.Size = New System.Drawing.Size(208, 25)
        Me.panelUrls.TabIndex = 1
        '
        'lblTitleUrl
        '
        Me.lblTitleUrl.AutoSize = True
        Me.lblTitleUrl.Location = New System.Drawing.Point(3, 9)
        Me.lblTitleUrl.Name = "lblTitleUrl"
        Me.lblTitleUrl.Size = New System.Drawing.Size(83, 13)
        Me.lblTitleUrl.TabIndex = 2
        Me.lblTitleUrl.Text = "Resulting URL's"
        '
        'pnlCommands
        '
        Me.pnlCommands.Controls.Add(Me.btnClearResults)
        Me.pnlCommands.Controls.Add(Me.btnClear)
        Me.pnlCommands.Controls.Add(Me.btnKeywordsGo)
        Me.pnlCommands.Controls.Add(Me.btnDomainMix)
        Me.pnlCommands.Controls.Add(Me.btnDomainOptions)
        Me.pnlCommands.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlCommands.Location = New System.Drawing.Point(0, 269)
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Size = New System.Drawing.Size(611, 29)
        Me.pnlCommands.TabIndex = 0
        '
        'btnClearResults
        '
        Me.btnClearResults.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnClearResults.FlatAppearance.BorderSize = 0
        Me.btnClearResults.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearResults.Location = New System.Drawing.Point(52, 2)
        Me.btnClearResults.Name = "btnClearResults"
        Me.btnClearResults.Size = New System.Drawing.Size(81, 25)
        Me.btnClearResults.TabIndex = 25
        Me.btnClearResults.Text = "Clear Results"
        Me.btnClearResults.UseVisualStyleBackColor = False
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnClear.FlatAppearance.BorderSize = 0
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear.Location = New System.Drawing.Point(6, 2)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(40, 25)
        Me.btnClear.TabIndex = 24
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = False
        '
        'btnKeywordsGo
        '
        Me.btnKeywordsGo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnKeywordsGo.FlatAppearance.BorderSize = 0
        Me.btnKeywordsGo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKeywordsGo.Location = New System.Drawing.Point(157, 2)
        Me.btnKeywordsGo.Name = "btnKeywordsGo"
        Me.btnKeywordsGo.Size = New System.Drawing.Size(110, 25)
        Me.btnKeywordsGo.TabIndex = 3
        Me.btnKeywordsGo.Text = "Process Keywords"
        Me.btnKeywordsGo.UseVisualStyleBackColor = False
        '
        'btnDomainMix
        '
        Me.btnDomainMix.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnDomainMix.FlatAppearance.BorderSize = 0
        Me.btnDomainMix.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDomainMix.Location = New System.Drawing.Point(277, 2)
        Me.btnDomainMix.Name = "btnDomainMix"
        Me.btnDomainMix.Size = New System.Drawing.Size(90, 25)
        Me.btnDomainMix.TabIndex = 4
        Me.btnDomainMix.Text = "Domain Mix"
        Me.btnDomainMix.UseVisualStyleBackColor = False
        '
        'btnDomainOptions
        '
        Me.btnDomainOptions.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnDomainOptions.FlatAppearance.BorderSize = 0
        Me.btnDomainOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDomainOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDomainOptions.Location = New System.Drawing.Point(368, 2)
        Me.btnDomainOptions.Name = "btnDomainOptions"
        Me.btnDomainOptions.Size = New System.Drawing.Size(100, 25)
        Me.btnDomainOptions.TabIndex = 23
        Me.btnDomainOptions.Text = "Domain Options"
        Me.btnDomainOptions.UseVisualStyleBackColor = False
        '
        'TheVeldaRio
        '
        Me.TheVeldaRio.Name = "TheVeldaRio"
        Me.TheVeldaRio.Size = New System.Drawing.Size(200, 22)
        Me.TheVeldaRio.Text = "Orchard Crafts"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 392)
        Me.Controls.Add(Me.splitMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PPC Mixer"
        Me.splitMain.Panel1.ResumeLayout(False)
        Me.splitMain.Panel1.PerformLayout()
        Me.splitMain.Panel2.ResumeLayout(False)
        Me.splitMain.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.splitKeyword.Panel1.ResumeLayout(False)
        Me.splitKeyword.Panel1.PerformLayout()
        Me.splitKeyword.Panel2.ResumeLayout(False)
        Me.splitKeyword.ResumeLayout(False)
        Me.mnuTextUrls.ResumeLayout(False)
        Me.panelKeywords.ResumeLayout(False)
        Me.panelKeywords.PerformLayout()
        Me.splitResults.Panel1.ResumeLayout(False)
        Me.splitResults.Panel1.PerformLayout()
        Me.splitResults.Panel2.ResumeLayout(False)
        Me.splitResults.Panel2.PerformLayout()
        Me.splitResults.ResumeLayout(False)
        Me.mnuListingNames.ResumeLayout(False)
        Me.panelListingNames.ResumeLayout(False)
        Me.panelListingNames.PerformLayout()
        Me.panelUrls.ResumeLayout(False)
        Me.panelUrls.PerformLayout()
        Me.pnlCommands.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents splitMain As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlCommands As System.Windows.Forms.Panel
    Friend WithEvents btnKeywordsGo As System.Windows.Forms.Button
    Friend WithEvents lblUrlFormat As System.Windows.Forms.Label
    Friend WithEvents txtUrlFormat As System.Windows.Forms.TextBox
    Friend WithEvents btnDomainMix As System.Windows.Forms.Button
    Friend WithEvents btnDomainOptions As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents lblExample As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BusinessOpportunitiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendFeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents splitKeyword As System.Windows.Forms.SplitContainer
    Friend WithEvents txtKeywords As System.Windows.Forms.TextBox
    Friend WithEvents panelKeywords As System.Windows.Forms.Panel
    Friend WithEvents lblTitleKeywords As System.Windows.Forms.Label
    Friend WithEvents splitResults As System.Windows.Forms.SplitContainer
    Friend WithEvents txtListingNames As System.Windows.Forms.TextBox
    Friend WithEvents panelListingNames As System.Windows.Forms.Panel
    Friend WithEvents lblTitleListingName As System.Windows.Forms.Label
    Friend WithEvents txtURLs As System.Windows.Forms.TextBox
    Friend WithEvents panelUrls As System.Windows.Forms.Panel
    Friend WithEvents lblTitleUrl As System.Windows.Forms.Label
    Friend WithEvents btnClearResults As System.Windows.Forms.Button
    Friend WithEvents mnuTextUrls As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuSelectAllTextUrls As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListingNames As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuSelectAllListingNames As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreatHostingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HealthBenefitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TheVeldaRio As System.Windows.Forms.ToolStripMenuItem

End Class
