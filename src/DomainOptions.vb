''' <summary>
''' Keeps a list of domain-format checkboxes in step with one Boolean user setting per format, and
''' remembers the window's position and size. Load restores the saved bounds and ticks each item
''' whose lowercased Tag matches a known format, then clears the loading flag. After that, ItemCheck
''' writes each user toggle to the matching setting, and FormClosing stores the current bounds for
''' the next Load.
''' </summary>
Public Class DomainOptions
    ''' <summary>
    ''' Starts True so that ItemCheck events raised before Load finishes, including those caused by
    ''' setting Checked inside Load, are not written back as user changes.
    ''' </summary>
    Private m_IsLoading As Boolean = True

    Private Sub lvwDomainFormats_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lvwDomainFormats.ItemCheck
        If Not m_IsLoading Then
            Dim binValue As Boolean = False
            ' ItemCheck fires before the state changes, so CurrentValue holds the old state and
            ' the stored value is its inverse. Unchecked becomes True, and an Indeterminate item
            ' stores False.
            If e.CurrentValue = CheckState.Unchecked Then
                binValue = True
            ElseIf e.CurrentValue = CheckState.Checked Then
                binValue = False
            End If
            ' Tags are compared lowercased, and a Tag that matches none of the cases changes no
            ' setting.
            Select Case lvwDomainFormats.Items.Item(e.Index).Tag.ToString.ToLower
                Case "mydomain.com"
                    My.Settings.dm_mydomain_com = binValue
                Case "www.mydomain.com"
                    My.Settings.dm_www_mydomain_com = binValue
                Case "http://www.mydomain.com"
                    My.Settings.dm_http_www_mydomain_com = binValue
                Case "www.mydomain"
                    My.Settings.dm_www_mydomain = binValue
                Case "www mydomain com"
                    My.Settings.dm_www_mydomain_com_space = binValue
                Case "wwwmydomaincom"
                    My.Settings.dm_wwwmydomaincom = binValue
                Case "mydomain"
                    My.Settings.dm_mydomain = binValue
                Case "http www mydomain com"
                    My.Settings.dm_http_www_mydomain_com_space = binValue
            End Select
        End If
    End Sub

    Private Sub DomainOptions_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Load reads these back the next time the form opens.
        My.Settings.KWOptionsLocationX = Me.Location.X
        My.Settings.KWOptionsLocationY = Me.Location.Y
        My.Settings.KWOptionsHeight = Me.Height
        My.Settings.KWOptionsWidth = Me.Width
    End Sub

    Private Sub DomainOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        m_IsLoading = True
        ' Position is restored only when both coordinates are positive, so a saved (0, 120) leaves
        ' the default position.
        If My.Settings.KWOptionsLocationX > 0 And My.Settings.KWOptionsLocationY > 0 Then
            Me.Location = New Point(My.Settings.KWOptionsLocationX, My.Settings.KWOptionsLocationY)
        End If
        ' A zero or negative saved size keeps the designer size.
        If My.Settings.KWOptionsHeight > 0 Then
            Me.Height = My.Settings.KWOptionsHeight
        End If
        If My.Settings.KWOptionsWidth > 0 Then
            Me.Width = My.Settings.KWOptionsWidth
        End If
        For Each li As ListViewItem In Me.lvwDomainFormats.Items
            Select Case li.Tag.ToString.ToLower
                Case "mydomain.com"
                    li.Checked = My.Settings.dm_mydomain_com
                Case "www.mydomain.com"
                    li.Checked = My.Settings.dm_www_mydomain_com
                Case "http://www.mydomain.com"
                    li.Checked = My.Settings.dm_http_www_mydomain_com
                Case "www.mydomain"
                    li.Checked = My.Settings.dm_www_mydomain
                Case "www mydomain com"
                    li.Checked = My.Settings.dm_www_mydomain_com_space
                Case "wwwmydomaincom"
                    li.Checked = My.Settings.dm_wwwmydomaincom
                Case "mydomain"
                    li.Checked = My.Settings.dm_mydomain
                Case "http www mydomain com"
                    li.Checked = My.Settings.dm_http_www_mydomain_com_space
            End Select
        Next
        ' User clicks only start updating settings after every item has been set.
        m_IsLoading = False
    End Sub
End Class
