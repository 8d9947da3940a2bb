''' <summary>
''' Turns a list of keywords, one per line, into listing names and URLs built from a template whose
''' {keyword} and {expanded} markers are replaced, and keeps the text boxes, window bounds and
''' splitter positions in My.Settings. The Go button passes each line straight through formatUrl.
''' Domain Mix expands each non-empty line into up to eight spellings chosen by the dm_ settings
''' flags, and appendOneDomainKeyword adds each one to the m_Urls and m_Listings accumulators. Both
''' loops use the m_orig_keyword field as their loop variable, and formatUrl reads that field for
''' {keyword}, so formatUrl must be called from inside one of those loops. Load restores the layout
''' and text, closing saves the layout, and each text box saves its text whenever it changes.
''' </summary>
Public Class Main
    Private m_SSConnectionString As String
    Private m_orig_keywords() As String
    Private m_orig_keyword As String
    ''' <summary>
    ''' String.Split needs a string array for a multi-character separator. Lines are split on CrLf
    ''' or on a bare Lf, which Mono's TextBox writes for Enter and user.config gives back.
    ''' </summary>
    Private m_crlf() As String = {vbCrLf, vbLf}
    Private m_IsStartup As Boolean

    Private Sub btnKeywordsGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeywordsGo.Click
        Me.Cursor = Cursors.WaitCursor

        Dim urls As String = String.Empty
        ' Listing names are the raw keyword lines unchanged; setting this text also fires
        ' txtListingNames_TextChanged, which stores it in settings.
        Me.txtListingNames.Text = Me.txtKeywords.Text

        ' split keywords on crlf
        m_orig_keywords = Me.txtKeywords.Text.Split(m_crlf, StringSplitOptions.None)
        ' Unlike the Domain Mix loop, blank lines are not skipped here, so each one yields a URL
        ' with both markers replaced by empty text.
        For Each m_orig_keyword In m_orig_keywords
            ' Lines are joined with CrLf whichever separator the input used, and there is no
            ' trailing newline.
            If urls.Length > 0 Then
                urls &= vbCrLf & formatUrl(m_orig_keyword)
            Else
                urls = formatUrl(m_orig_keyword)
            End If
        Next
        Me.txtURLs.Text = urls

        Me.Cursor = Cursors.Default
    End Sub

    Dim m_Urls As String
    Dim m_Listings As String
    Private Sub btnDomainMix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDomainMix.Click
        Me.Cursor = Cursors.WaitCursor

        Dim kwd_www_no_ext As String
        ' Resetting to Nothing makes the first appendOneDomainKeyword call start fresh lists
        ' instead of appending to the previous run.
        m_Urls = Nothing
        m_Listings = Nothing

        ' split keywords on crlf
        m_orig_keywords = Me.txtKeywords.Text.Split(m_crlf, StringSplitOptions.None)
        For Each m_orig_keyword In m_orig_keywords
            If m_orig_keyword.Length > 0 Then
                If My.Settings.dm_mydomain_com Then
                    appendOneDomainKeyword(m_orig_keyword)
                End If
                If My.Settings.dm_www_mydomain_com Then
                    appendOneDomainKeyword("www." & m_orig_keyword)
                End If
                If My.Settings.dm_http_www_mydomain_com Then
                    appendOneDomainKeyword("http://www." & m_orig_keyword)
                End If
                If My.Settings.dm_www_mydomain Then
                    kwd_www_no_ext = m_orig_keyword.Replace(".com", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".net", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".org", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".biz", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".gov", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".us", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".edu", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".tv", "")
                    kwd_www_no_ext = "www." & kwd_www_no_ext.Replace(".info", "")
                    appendOneDomainKeyword(kwd_www_no_ext)
                End If

                If My.Settings.dm_www_mydomain_com_space Then _
                    appendOneDomainKeyword("www " & m_orig_keyword.Replace(".", " "))
                If My.Settings.dm_wwwmydomaincom Then _
                    appendOneDomainKeyword("www" & m_orig_keyword.Replace(".", ""))
                If My.Settings.dm_mydomain Then
                    kwd_www_no_ext = m_orig_keyword.Replace(".com", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".net", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".org", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".biz", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".gov", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".us", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".edu", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".tv", "")
                    kwd_www_no_ext = kwd_www_no_ext.Replace(".info", "")
                    appendOneDomainKeyword(kwd_www_no_ext)
                End If
                If My.Settings.dm_http_www_mydomain_com_space Then _
                    appendOneDomainKeyword("http www " & m_orig_keyword.Replace(".", " "))

            End If
        Next
        ' If every line was blank or every flag was off, both fields are still Nothing and the
        ' boxes end up empty.
        Me.txtListingNames.Text = m_Listings
        Me.txtURLs.Text = m_Urls

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Appends one spelling to both accumulators so that line N of the listings matches line N of
    ''' the URLs. The check on m_Urls alone decides for both, because the two fields are always
    ''' written together.
    ''' </summary>
    Private Sub appendOneDomainKeyword(ByVal keyword As String)
        If Not m_Urls Is Nothing AndAlso m_Urls.Length > 0 Then
            m_Urls &= vbCrLf & formatUrl(keyword)
            m_Listings &= vbCrLf & keyword
        Else
            m_Urls = formatUrl(keyword)
            m_Listings = keyword
        End If
    End Sub

    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' These values are read back by restoreSettings on the next load.
        My.Settings.MainLocationX = Me.Location.X
        My.Settings.MainLocationY = Me.Location.Y
        My.Settings.MainHeight = Me.Height
        My.Settings.MainWidth = Me.Width
        My.Settings.splitMainDistance = Me.splitMain.SplitterDistance
        My.Settings.splitKeywordDistance = Me.splitKeyword.SplitterDistance
        My.Settings.splitResultsDistance = Me.splitResults.SplitterDistance
    End Sub

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Handlers that run during Load see this flag as True until the saved text has been put
        ' back.
        m_IsStartup = True
        ' Mono's TextBox makes a ContextMenu of its own, which is shown before a ContextMenuStrip;
        ' dropping it lets the designer's Select and Copy All menus show.
        Me.txtKeywords.ContextMenu = Nothing
        Me.txtListingNames.ContextMenu = Nothing
        Me.txtURLs.ContextMenu = Nothing

        ' Bounds and splitters are restored before the text. A stored value of zero counts as
        ' "never saved" and leaves the designer layout in place.
        restoreSettings()
        Me.txtUrlFormat.Text = My.Settings.UrlFormat
        ' In Visual Basic, comparing a string with Nothing is also true for an empty string, so a
        ' cleared template falls back to the sample template.
        If Me.txtUrlFormat.Text = Nothing Then
            Me.txtUrlFormat.Text = "http://www.mysite.example/{keyword}/{expanded}.html"
        End If
        Me.txtKeywords.Text = My.Settings.Keywords
        ' After btnClear empties the keywords, the empty saved value makes the next start show
        ' these two sample lines again.
        If Me.txtKeywords.Text = Nothing Then
            Me.txtKeywords.Text = "mysite.example" & vbCrLf & "seewhy"
        End If
        Me.txtListingNames.Text = My.Settings.ListingNames
        Me.txtURLs.Text = My.Settings.Urls
        m_IsStartup = False
    End Sub

    Private Sub txtUrlFormat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUrlFormat.TextChanged
        My.Settings.UrlFormat = Me.txtUrlFormat.Text
    End Sub
    ''' <summary>
    ''' Example: with template "{keyword}/{expanded}", keyword "www shop net" and m_orig_keyword
    ''' "shop.net", {expanded} becomes "www-shop-net" and {keyword} becomes "shop-net", giving
    ''' "shop-net/www-shop-net".
    ''' </summary>
    Private Function formatUrl(ByVal keyword As String) As String
        ' replace expanded
        Dim dashed As String = keyword.Replace(" ", "-")
        dashed = dashed.Replace(".", "-")
        dashed = dashed.Replace("http://", "http-")
        ' http-www-xxx-com

        Dim formatedUrl As String = Me.txtUrlFormat.Text.Replace("{expanded}", dashed)
        ' {keyword} always comes from the loop's current original line, not from the spelling
        ' passed in, so every variant of one line shares the same {keyword} part.
        dashed = m_orig_keyword.Replace(" ", "-")
        dashed = dashed.Replace(".", "-")
        dashed = dashed.Replace("http://", "http-")

        formatedUrl = formatedUrl.Replace("{keyword}", dashed)
        Return formatedUrl
    End Function

    Private Sub txtKeywords_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKeywords.TextChanged
        ' Every edit goes straight into My.Settings, so the text is restored on the next load
        ' without a separate save step.
        My.Settings.Keywords = Me.txtKeywords.Text
    End Sub

    Private Sub txtListingNames_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtListingNames.TextChanged
        My.Settings.ListingNames = Me.txtListingNames.Text
    End Sub

    Private Sub txtURLs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtURLs.TextChanged
        My.Settings.Urls = Me.txtURLs.Text
    End Sub


    Private Sub btnDomainOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDomainOptions.Click
        ' Shows the DomainOptions default instance without blocking; btnDomainMix reads the dm_
        ' flags on each click, so changed flags apply to the next run.
        DomainOptions.Show()
    End Sub

    Private Sub restoreSettings()
        ' Both coordinates must be positive, so a window saved at an x or y of zero or less opens
        ' at its default position.
        If My.Settings.MainLocationX > 0 And My.Settings.MainLocationY > 0 Then
            Me.Location = New Point(My.Settings.MainLocationX, My.Settings.MainLocationY)
        End If
        If My.Settings.MainHeight > 0 Then
            Me.Height = My.Settings.MainHeight
        End If
        If My.Settings.MainWidth > 0 Then
            Me.Width = My.Settings.MainWidth
        End If

        ' have to check for splitter values greater than zero
        If My.Settings.splitMainDistance > 0 Then
            Me.splitMain.SplitterDistance = My.Settings.splitMainDistance
        End If
        ' have to check for splitter values greater than zero
        If My.Settings.splitKeywordDistance > 0 Then
            Me.splitKeyword.SplitterDistance = My.Settings.splitKeywordDistance
        End If
        ' have to check for splitter values greater than zero
        If My.Settings.splitResultsDistance > 0 Then
            Me.splitResults.SplitterDistance = My.Settings.splitResultsDistance
        End If
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Clearing fires each TextChanged handler, which also stores the empty text in settings.
        Me.txtKeywords.Text = Nothing
        Me.txtListingNames.Text = Nothing
        Me.txtURLs.Text = Nothing
    End Sub

    Private Sub btnClearResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearResults.Click
        Me.txtListingNames.Text = Nothing
        Me.txtURLs.Text = Nothing
    End Sub

    ''' <summary>
    ''' Opens a fixed web page with the shell's default handler; this and the four menu handlers
    ''' below differ only in the final query value.
    ''' </summary>
    Private Sub TheVeldaRio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TheVeldaRio.Click
        Process.Start("http://www.links.example/trackit/go.php?c=ppcmixer&s=s07")
    End Sub

    Private Sub BusinessOpportunitiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BusinessOpportunitiesToolStripMenuItem.Click
        Process.Start("http://www.links.example/trackit/go.php?c=ppcmixer&s=s01")
    End Sub

    Private Sub SendFeedbackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendFeedbackToolStripMenuItem.Click
        Process.Start("http://www.links.example/trackit/go.php?c=ppcmixer&s=s02")
    End Sub


    Private Sub GreatHostingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreatHostingToolStripMenuItem.Click
        Process.Start("http://www.links.example/trackit/go.php?c=ppcmixer&s=s05")
    End Sub

    Private Sub HealthBenefitsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HealthBenefitsToolStripMenuItem.Click
        Process.Start("http://www.links.example/trackit/go.php?c=ppcmixer&s=s06")
    End Sub

    Private Sub mnuSelectAllTextUrls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectAllTextUrls.Click
        ' Selecting first makes Copy put the whole box on the clipboard; these menus are why
        ' Main_Load removes the TextBox's own ContextMenu.
        txtURLs.SelectAll()
        txtURLs.Copy()
    End Sub

    Private Sub mnuSelectAllListingNames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectAllListingNames.Click
        txtListingNames.SelectAll()
        txtListingNames.Copy()
    End Sub
End Class
