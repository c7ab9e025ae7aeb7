''' <summary>
''' Drives Form1 through its named controls: ScoreFor types a grade, clicks OK and returns txtScore,
''' while a timer records and closes any message box the click opens. The two fields hold what that
''' timer last saw. One test also runs the built assembly under mono to check it stays open.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub ProgramStartsAndKeepsItsWindowOpen()
        ' The quotes keep a path with spaces as one argument.
        Dim program = Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
        Try
            Assert.False(program.WaitForExit(5000), "the program ended at once")
        Finally
            ' Ends the process if it is still running, so it does not outlive the test.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub OkShowsTheScoreRangeOfEachGrade()
        Using form As New Form1()
            form.Show()
            Assert.Equal("90+", ScoreFor(form, " a "))
            Assert.Equal("89-80", ScoreFor(form, "b"))
            Assert.Equal("79-70", ScoreFor(form, "C"))
            Assert.Equal("69-60", ScoreFor(form, "d"))
            Assert.Equal("59 or below", ScoreFor(form, "F"))
        End Using
    End Sub

    <Fact>
    Public Sub RefusedEntryEmptiesScoreBeforeTheMessageShows()
        Using form As New Form1()
            form.Show()
            ' Sets a score first, so the next check proves a refused entry clears it.
            ScoreFor(form, "b")
            Assert.Equal("", ScoreFor(form, ""))
            Assert.Equal("Invalid Letter Grade", shownMessage)
            Assert.Equal("", scoreUnderMessage)
        End Using
    End Sub

    Private shownMessage As String
    Private scoreUnderMessage As String

    ' Types the grade and clicks OK; a message box that opens is read and closed, so that no test waits on it.
    Private Function ScoreFor(form As Form1, grade As String) As String
        form.Controls("txtLetterGrade").Text = grade
        ' The Tick runs while the message box's modal loop is pumping messages, so PerformClick
        ' can return once the box is closed.
        Using closer As New Timer With {.Interval = 500}
            AddHandler closer.Tick, Sub()
                                        ' Stopping first makes the handler run once per click.
                                        closer.Stop()
                                        Dim box = Application.OpenForms(Application.OpenForms.Count - 1)
                                        shownMessage = box.Text
                                        scoreUnderMessage = form.Controls("txtScore").Text
                                        box.Close()
                                    End Sub
            closer.Start()
            CType(form.Controls("btnOK"), Button).PerformClick()
        End Using
        Return form.Controls("txtScore").Text
    End Function
End Class
