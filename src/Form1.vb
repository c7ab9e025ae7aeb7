''' <summary>
''' Clicking OK reads the letter typed in txtLetterGrade and writes its score range into txtScore,
''' or clears it and reports an error.
''' </summary>
Public Class Form1

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        'Enter a letter grade.  Determine the letter grade.
        Select Case txtLetterGrade.Text.Trim()
            ' Each case lists both letter cases, and the input is trimmed first, so " b " shows
            ' "89-80".
            Case "A", "a"
                txtScore.Text = "90+"
            Case "B", "b"
                txtScore.Text = "89-80"
            Case "C", "c"
                txtScore.Text = "79-70"
            Case "D", "d"
                txtScore.Text = "69-60"
            Case "F", "f"
                txtScore.Text = "59 or below"
            ' Empty input or anything like "A+" lands here.
            Case Else
                txtScore.Text = ""
                MessageBox.Show("Invalid Letter Grade", "Invalid Letter Grade")
        End Select




    End Sub
End Class
