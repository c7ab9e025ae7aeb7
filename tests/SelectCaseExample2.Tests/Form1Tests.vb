Public Class Form1Tests

    <Fact>
    Public Sub ProgramStartsAndKeepsItsWindowOpen()
        Dim program = Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
        Try
            Assert.False(program.WaitForExit(5000), "the program ended at once")
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub OkShowsTheScoreRangeOfEachGrade()
        Using form As New Form1()
            form.Show()
            Assert.Equal("90+", ScoreFor(form, "A"))
            Assert.Equal("89-80", ScoreFor(form, "b"))
            Assert.Equal("79-70", ScoreFor(form, "C"))
            Assert.Equal("69-60", ScoreFor(form, "d"))
            Assert.Equal("59 or below", ScoreFor(form, "F"))
        End Using
    End Sub

    Private Shared Function ScoreFor(form As Form1, grade As String) As String
        form.Controls("txtLetterGrade").Text = grade
        CType(form.Controls("btnOK"), Button).PerformClick()
        Return form.Controls("txtScore").Text
    End Function
End Class
