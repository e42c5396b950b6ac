''' <summary>
''' Scores a 400-point question: OK adds 400 to the score in Form1's Label4 only when Answer1 reads
''' exactly "Yes", and both buttons restore Label5's prompt before closing.
''' </summary>
Public Class C1V4
    Private FirstNum As Double
    Private SecondNum As Double
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        FirstNum = "400"
        ' Converted to Double before the answer is checked, so non-numeric label text throws even
        ' for a wrong answer.
        SecondNum = Form1.Label4.Text
        Dim winMsg As String = "You Win $$$"
        Dim loseMsg As String = "You Creep! U R Not  POTTY TRAINED!!!!!!!!! creep!"
        If Answer1.Text = "Yes" Then
            MsgBox(winMsg, , "C&B Jeopardy")
            Form1.Label4.Text = FirstNum + SecondNum
        Else
            MsgBox(loseMsg, MsgBoxStyle.Exclamation, "C&B Jeopardy")
        End If
        Form1.Label5.Text = "Select a question to answer."
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Form1.Label5.Text = "Select a question to answer."
        Me.Close()
    End Sub

End Class
