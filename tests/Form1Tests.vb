' Each test inserts its own rows, named apart from any others, opens Form1 as the program does
' and works it through its lists and menus; the rows go again afterwards.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Eight hex characters from a fresh Guid, made once per test instance, keep each test's series
    ''' names apart from every other test's rows, so Dispose deletes only its own.
    ''' </summary>
    Private ReadOnly tag As String = Guid.NewGuid().ToString("N").Substring(0, 8)
    Private ReadOnly withEpisodes As String = "Series " & tag
    Private ReadOnly withoutEpisodes As String = "Empty " & tag
    Private ReadOnly form As Form1

    ''' <summary>
    ''' The rows go in before Form1 is built and shown, so whatever the form reads as it loads
    ''' already includes them.
    ''' </summary>
    Public Sub New()
        Execute("INSERT INTO Series (Series, Description) VALUES (@a, @b), (@c, @d)",
                withEpisodes, "About " & withEpisodes, withoutEpisodes, "About " & withoutEpisodes)
        ' Both episodes use @a as their series; @b and @c carry their URLs.
        Execute("INSERT INTO Episodes (Series, Episode, URL) VALUES (@a, 'One', @b), (@a, 'Two', @c)",
                withEpisodes, EpisodeUrl(1), EpisodeUrl(2))
        form = New Form1()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the open forms first, because closing a form removes it from OpenForms
        ' while the loop would still be walking it.
        For Each opened In Application.OpenForms.Cast(Of Form)().ToList()
            opened.Close()
        Next
        form.Dispose()
        ' Episodes are deleted by series name, which removes both inserted episodes before their
        ' series rows go.
        Execute("DELETE FROM Episodes WHERE Series = @a", withEpisodes)
        Execute("DELETE FROM Series WHERE Series IN (@a, @b)", withEpisodes, withoutEpisodes)
    End Sub

    Private Shared Sub Execute(ByVal sql As String, ByVal ParamArray values() As String)
        Using connection As New MySqlConnection(Configuration.ConfigurationManager.ConnectionStrings("bratatiaConnectionString").ConnectionString)
            connection.Open()
            Using command As New MySqlCommand(sql, connection)
                For i = 0 To values.Length - 1
                    ' Values are named by position: index 0 becomes @a, 1 becomes @b, 3 becomes
                    ' @d, so each SQL text must name its parameters in that order.
                    command.Parameters.AddWithValue("@" & ChrW(AscW("a"c) + i), values(i))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Function EpisodeUrl(ByVal number As Integer) As String
        Return "http://media.example/" & tag & "/" & number
    End Function

    Private Shared Function Names(ByVal list As ListBox) As List(Of String)
        ' GetItemText returns the text the list displays, so bound items such as data rows compare
        ' by name as plain strings do.
        Return list.Items.Cast(Of Object)().Select(Function(item) list.GetItemText(item)).ToList()
    End Function

    Private Sub ChooseSeries(ByVal series As String)
        ' FindStringExact gives -1 when no item matches, and that index clears the selection.
        form.ListBox1.SelectedIndex = form.ListBox1.FindStringExact(series)
    End Sub

    <Fact>
    Public Sub ListsTheSeriesFromTheDatabase()
        Assert.Contains(withEpisodes, Names(form.ListBox1))
        Assert.Contains(withoutEpisodes, Names(form.ListBox1))
    End Sub

    <Fact>
    Public Sub ChoosingASeriesShowsItsDescriptionAndOnlyItsEpisodes()
        ChooseSeries(withEpisodes)
        Assert.Equal("About " & withEpisodes, form.TextBox1.Text)
        Assert.Equal({"One", "Two"}, Names(form.ListBox2))

        ChooseSeries(withoutEpisodes)
        Assert.Equal("About " & withoutEpisodes, form.TextBox1.Text)
        Assert.Empty(Names(form.ListBox2))
    End Sub

    <Fact>
    Public Sub ChoosingAnEpisodePutsItsUrlIntoThePlayer()
        ChooseSeries(withEpisodes)
        ' Index 1 is the second episode, Two, whose URL was made from number 2.
        form.ListBox2.SelectedIndex = 1
        Assert.Equal(EpisodeUrl(2), form.Vplayer.URL)
    End Sub

    <Fact>
    Public Sub HelpClickedTwiceLeavesOneHelpWindow()
        form.ToolStripMenuItem1.PerformClick()
        form.ToolStripMenuItem1.PerformClick()
        Assert.Single(Application.OpenForms.OfType(Of Form3)(), Function(help) help.Visible)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAboutBox()
        form.ToolStripMenuItem2.PerformClick()
        Assert.Single(Application.OpenForms.OfType(Of AboutBox1)(), Function(about) about.Visible)
    End Sub

    <Fact>
    Public Sub NewsForumAndIrcReachTheUrlHandler()
        Dim log = If(Environment.GetEnvironmentVariable("URL_HANDLER_LOG"), "/tmp/url-handler.log")
        ' Lines already in the log are counted so that only lines written by these three clicks
        ' are read.
        Dim before = If(IO.File.Exists(log), IO.File.ReadAllLines(log).Length, 0)
        form.ToolStripMenuItem3.PerformClick()
        form.ToolStripMenuItem4.PerformClick()
        form.ToolStripMenuItem5.PerformClick()

        Dim opened As New List(Of String)
        Dim waited = Stopwatch.StartNew()
        ' The handler writes in the background, so the log is polled every 100 ms for up to ten
        ' seconds.
        Do While opened.Count < 3 AndAlso waited.Elapsed.TotalSeconds < 10
            Threading.Thread.Sleep(100)
            If IO.File.Exists(log) Then opened = IO.File.ReadAllLines(log).Skip(before).ToList()
        Loop
        ' The three launches may finish in any order, so the lines are sorted to match the
        ' expected list.
        opened.Sort()
        Assert.Equal({"http://www.videoportal.example", "http://www.videoportal.example/forum", "irc://irc.rizon.net/videoportal"}, opened)
    End Sub

    <Fact>
    Public Sub RefillReplacesTheRowsInsteadOfAddingThem()
        Dim loaded = form.BratatiaDataSet.Episodes.Count
        ' A second Fill over the same table must leave the row count as it was.
        form.EpisodesTableAdapter.Fill(form.BratatiaDataSet.Episodes)
        Assert.Equal(loaded, form.BratatiaDataSet.Episodes.Count)
    End Sub
End Class
