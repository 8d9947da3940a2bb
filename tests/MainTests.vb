''' <summary>
''' Drives the real forms under a display (Xvfb where there is none). My.Settings is one instance
''' for the whole run, so each test puts back the values it found.
''' </summary>
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' One shared settings object, the same one Main reads and writes, so every change here reaches
    ''' later tests unless it is put back.
    ''' </summary>
    Private ReadOnly settings As PPCMixer.My.MySettings = PPCMixer.My.Settings
    ''' <summary>
    ''' Setting values by property name, captured before the test runs and written back in Dispose.
    ''' </summary>
    Private ReadOnly saved As New Dictionary(Of String, Object)

    Public Sub New()
        ' xUnit makes a new instance for each test, so this snapshot is taken again before every
        ' test.
        For Each p As SettingsProperty In settings.Properties
            saved(p.Name) = settings(p.Name)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the open forms first, because closing a form removes it from
        ' Application.OpenForms while the loop runs.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        ' Settings are restored only after the forms are closed, so anything Main saves on closing
        ' is overwritten by the values from before the test.
        For Each name As String In saved.Keys
            settings(name) = saved(name)
        Next
    End Sub

    Private Shared Function OpenMain() As Form
        Dim main As New PPCMixer.Main
        main.Show()
        Return main
    End Function

    Private Shared Function Find(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        ' Find searches every nested control because of True. If no control has that name, index 0
        ' throws, so a renamed control fails the test there.
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub Click(ByVal f As Form, ByVal name As String)
        ' PerformClick raises the button's Click handler just as a user click would.
        Find(Of Button)(f, name).PerformClick()
    End Sub

    <Fact>
    Public Sub FirstStartFillsUrlFormatAndSampleKeywords()
        ' Empty values make Main fill in the first-start URL format and the two sample keywords
        ' checked below.
        settings.UrlFormat = ""
        settings.Keywords = ""
        Dim main As Form = OpenMain()
        Assert.Equal("http://www.mysite.example/{keyword}/{expanded}.html", Find(Of TextBox)(main, "txtUrlFormat").Text)
        Assert.Equal("mysite.example" & vbCrLf & "seewhy", Find(Of TextBox)(main, "txtKeywords").Text)
        ' Each pair is a title panel and its box. The box's top must not be above the panel's
        ' bottom.
        For Each pane As String() In {({"panelKeywords", "txtKeywords"}), ({"panelListingNames", "txtListingNames"}), ({"panelUrls", "txtURLs"})}
            Assert.True(Find(Of TextBox)(main, pane(1)).Top >= Find(Of Panel)(main, pane(0)).Bottom, pane(1) & " covers its title")
        Next
    End Sub

    <Fact>
    Public Sub ProcessKeywordsGivesOneUrlAKeywordLine()
        Dim main As Form = OpenMain()
        Find(Of TextBox)(main, "txtUrlFormat").Text = "u/{keyword}/{expanded}"
        ' The lone vbLf and the vbCrLf split the text into three lines, with an empty middle one.
        ' Spaces and dots become hyphens, so the URLs are my-site-com, then u// for the empty
        ' line, then seewhy. The listing names stay the keyword text unchanged.
        Find(Of TextBox)(main, "txtKeywords").Text = "my site.com" & vbLf & vbCrLf & "seewhy"
        Click(main, "btnKeywordsGo")
        Assert.Equal("u/my-site-com/my-site-com" & vbCrLf & "u//" & vbCrLf & "u/seewhy/seewhy", Find(Of TextBox)(main, "txtURLs").Text)
        Assert.Equal("my site.com" & vbLf & vbCrLf & "seewhy", Find(Of TextBox)(main, "txtListingNames").Text)
    End Sub

    <Fact>
    Public Sub DomainMixGivesEachFormatOfEachNonEmptyLine()
        Dim main As Form = OpenMain()
        Find(Of TextBox)(main, "txtUrlFormat").Text = "{keyword}|{expanded}"
        ' The empty middle line is skipped, so two domains times eight formats give sixteen lines.
        Find(Of TextBox)(main, "txtKeywords").Text = "ab.com" & vbCrLf & vbLf & "cd.net"
        Click(main, "btnDomainMix")
        Assert.Equal(String.Join(vbCrLf, "ab.com", "www.ab.com", "http://www.ab.com", "www.ab", "www ab com", "wwwabcom", "ab", "http www ab com",
                                 "cd.net", "www.cd.net", "http://www.cd.net", "www.cd", "www cd net", "wwwcdnet", "cd", "http www cd net"),
                     Find(Of TextBox)(main, "txtListingNames").Text)
        Dim urls() As String = Find(Of TextBox)(main, "txtURLs").Text.Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal(16, urls.Length)
        Assert.Equal("ab-com|http-www-ab-com", urls(2))
        ' Index 14 is cd.net's seventh format, the bare name cd.
        Assert.Equal("cd-net|cd", urls(14))
    End Sub

    <Fact>
    Public Sub UncheckedDomainOptionIsLeftOutOfDomainMixAndStaysUnchecked()
        Dim main As Form = OpenMain()
        Click(main, "btnDomainOptions")
        Dim options As Form = Application.OpenForms("DomainOptions")
        Dim formats As ListView = Find(Of ListView)(options, "lvwDomainFormats")
        ' Item 6 is the seventh format, the bare name, so ab drops out and seven lines remain.
        formats.Items(6).Checked = False
        Find(Of TextBox)(main, "txtKeywords").Text = "ab.com"
        Click(main, "btnDomainMix")
        Assert.Equal(String.Join(vbCrLf, "ab.com", "www.ab.com", "http://www.ab.com", "www.ab", "www ab com", "wwwabcom", "http www ab com"),
                     Find(Of TextBox)(main, "txtListingNames").Text)
        options.Close()
        Click(main, "btnDomainOptions")
        formats = Find(Of ListView)(Application.OpenForms("DomainOptions"), "lvwDomainFormats")
        ' A new DomainOptions form still shows item 6 unchecked, and item 5 keeps its check, so
        ' only the changed box was stored.
        Assert.False(formats.Items(6).Checked)
        Assert.True(formats.Items(5).Checked)
    End Sub

    <Fact>
    Public Sub ClearResultsKeepsKeywordsAndClearEmptiesAll()
        Dim main As Form = OpenMain()
        Find(Of TextBox)(main, "txtKeywords").Text = "ab.com"
        Click(main, "btnKeywordsGo")
        ' Clear Results empties the two output boxes but keeps the keywords. Clear empties all
        ' three, so the joined text must be empty.
        Click(main, "btnClearResults")
        Assert.Equal("ab.com", Find(Of TextBox)(main, "txtKeywords").Text)
        Assert.Equal("", Find(Of TextBox)(main, "txtListingNames").Text)
        Assert.Equal("", Find(Of TextBox)(main, "txtURLs").Text)
        Click(main, "btnKeywordsGo")
        Click(main, "btnClear")
        Assert.Equal("", Find(Of TextBox)(main, "txtKeywords").Text & Find(Of TextBox)(main, "txtListingNames").Text & Find(Of TextBox)(main, "txtURLs").Text)
    End Sub

    <Fact>
    Public Sub SelectAndCopyAllPutsThatBoxOnTheClipboard()
        Dim main As Form = OpenMain()
        Find(Of TextBox)(main, "txtKeywords").Text = "ab.com"
        Click(main, "btnDomainMix")
        For Each name As String In {"txtURLs", "txtListingNames"}
            Dim box As TextBox = Find(Of TextBox)(main, name)
            ' The first menu item selects and copies the whole box, so the clipboard must equal
            ' its full text.
            box.ContextMenuStrip.Items(0).PerformClick()
            Assert.Equal(box.Text, Clipboard.GetText())
        Next
    End Sub

    <Fact>
    Public Sub BoxesWithAMenuStripCarryNoOtherMenuAfterLoad()
        ' Mono's ContextMenu getter hides a TextBox's own menu, so the field it shows from is read.
        Dim shown As Reflection.FieldInfo = GetType(Control).GetField("context_menu", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim main As Form = OpenMain()
        For Each name As String In {"txtKeywords", "txtListingNames", "txtURLs"}
            ' A null field means no old-style ContextMenu was left beside the ContextMenuStrip.
            Assert.Null(shown.GetValue(Find(Of TextBox)(main, name)))
        Next
    End Sub

    <Fact>
    Public Sub TypedTextAndWindowLayoutAreBackInANewMain()
        Dim main As Form = OpenMain()
        Find(Of TextBox)(main, "txtKeywords").Text = "ab.com"
        Click(main, "btnKeywordsGo")
        main.Width = 700
        Find(Of SplitContainer)(main, "splitKeyword").SplitterDistance = 150
        ' Closing stores the typed text, the width and the splitter position. The new Main loads
        ' them back, with the URL built from the first-start format.
        main.Close()
        main = OpenMain()
        Assert.Equal("ab.com", Find(Of TextBox)(main, "txtKeywords").Text)
        Assert.Equal("ab.com", Find(Of TextBox)(main, "txtListingNames").Text)
        Assert.Equal("http://www.mysite.example/ab-com/ab-com.html", Find(Of TextBox)(main, "txtURLs").Text)
        Assert.Equal(700, main.Width)
        Assert.Equal(150, Find(Of SplitContainer)(main, "splitKeyword").SplitterDistance)
    End Sub
End Class
