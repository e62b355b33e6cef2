' Serves FAQ.aspx through the ASP.NET runtime, on a copy of the site's own page, web.config, images and bin.
Public Class FAQPageTests

    ' Runs requests inside the site's application domain; its assembly is copied into the site's bin.
    Public Class PageHost
        Inherits MarshalByRefObject

        ''' <summary>
        ''' The page's response is written into the writer, which is read once ProcessRequest
        ''' returns.
        ''' </summary>
        Public Function Fetch(ByVal page As String) As String
            Using writer As New StringWriter()
                HttpRuntime.ProcessRequest(New SimpleWorkerRequest(page, "", writer))
                Return writer.ToString()
            End Using
        End Function
    End Class

    Private Shared Function ServeFAQ(Optional ByVal webConfig As String = Nothing) As String
        Dim source = AppDomain.CurrentDomain.BaseDirectory
        ' Climbs from the test output folder until one holds src/FAQ.aspx; if none does, the path
        ' becomes Nothing and Path.Combine throws.
        Do Until File.Exists(Path.Combine(source, "src", "FAQ.aspx"))
            source = Path.GetDirectoryName(source)
        Loop
        source = Path.Combine(source, "src")
        Dim site = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' The empty name stands for the site root itself; only top-level files of these three
        ' folders are copied, so subfolders are left out.
        For Each folder In {"", "bin", "images"}
            Directory.CreateDirectory(Path.Combine(site, folder))
            For Each item In Directory.GetFiles(Path.Combine(source, folder))
                File.Copy(item, Path.Combine(site, folder, Path.GetFileName(item)))
            Next
        Next
        ' A given config overwrites the copied web.config, while Nothing keeps the site's own.
        If webConfig IsNot Nothing Then File.WriteAllText(Path.Combine(site, "web.config"), webConfig)
        Dim tests = GetType(PageHost).Assembly.Location
        ' The test assembly must sit in the site's bin so the new application domain can load
        ' PageHost.
        File.Copy(tests, Path.Combine(site, "bin", Path.GetFileName(tests)))
        ' The host comes back as a proxy into the site's domain, which is why PageHost derives
        ' from MarshalByRefObject.
        Dim host = CType(ApplicationHost.CreateApplicationHost(GetType(PageHost), "/", site), PageHost)
        Dim html = host.Fetch("FAQ.aspx")
        ' The temporary site is removed only when Fetch returns; if it throws, the folder stays
        ' behind.
        Directory.Delete(site, True)
        Return html
    End Function

    Private Shared Function Title(ByVal html As String) As String
        ' The lazy group drops whitespace around the title text; a page with no title gives an
        ' empty string.
        Return Regex.Match(html, "<title>\s*(.*?)\s*</title>", RegexOptions.Singleline).Groups(1).Value
    End Function

    <Fact>
    Public Sub ListsTheQuestionsUnderTheSiteNamedTitle()
        Dim html = ServeFAQ()

        Assert.Equal("Obsalia - Frequently Asked Questions", Title(html))
        ' The lazy gap pairs each question link with the nearest following panel, so question 3
        ' must be followed by Answer 3 before question 4 begins.
        Dim questions = Regex.Matches(html, ">Question (\d+)</a>.*?<div id=""Panel\d+"">\s*Answer (\d+)", RegexOptions.Singleline)
        Assert.Equal(25, questions.Count)
        For shown = 1 To 25
            Assert.Equal(shown.ToString(), questions(shown - 1).Groups(1).Value)
            Assert.Equal(shown.ToString(), questions(shown - 1).Groups(2).Value)
        Next
    End Sub

    <Fact>
    Public Sub JoinsEachCollapsedAnswerToItsOwnQuestionCellAndImage()
        Dim html = ServeFAQ()

        ' Captures the image, question cell and panel ids of each question in page order.
        Dim questions = Regex.Matches(html, "<img id=""(Image\d+)""[^>]*/></td>\s*<td id=""(\w+)""><a [^>]*>Question \d+</a>.*?<div id=""(Panel\d+)"">", RegexOptions.Singleline)
        Assert.Equal(25, questions.Count)
        For Each question As Match In questions
            Dim image = question.Groups(1).Value, cell = question.Groups(2).Value, panel = question.Groups(3).Value
            ' The cell is both expand and collapse control, so a click on it toggles the panel;
            ' the answer starts collapsed and the click posts nothing back.
            Assert.Contains($"collapsiblePanel(""{panel}"",""{cell}"",""{cell}"",""{image}"",""/images/collapsed.gif"",""/images/expanded.gif"",true,true);", html)
        Next
    End Sub

    <Fact>
    Public Sub TitlesThePageWithoutASiteNameWhenTheSettingIsMissing()
        ' An empty configuration has no appSettings, so the site name setting is absent.
        Dim html = ServeFAQ("<?xml version=""1.0""?><configuration />")

        Assert.Equal("Frequently Asked Questions", Title(html))
    End Sub
End Class
