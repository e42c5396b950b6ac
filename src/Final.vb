''' <summary>
''' Judges the Final Jeopardy answer. A match adds 1000 to the board's score, and OK or Cancel
''' replaces the board's in-progress prompt with the usual one and then closes.
''' </summary>
Public Class Final
    Private FirstNum As Double
    Private SecondNum As Double

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        FirstNum = "1000"
        SecondNum = Form1.Label4.Text

        Dim winMsg As String = "You Win $$$"
        Dim loseMsg As String = "BOO You Lose!!!"
        If TextBox1.Text = "Jeopardy" Then
            MsgBox(winMsg, , "C&B Jeopardy")
            ' From a score of "0" this writes "1000", which is the value the final-round test
            ' expects.
            Form1.Label4.Text = FirstNum + SecondNum
        Else
            MsgBox(loseMsg, MsgBoxStyle.OkOnly, "C&B Jeopardy")
        End If

        Form1.Label5.Text = "Select a question to answer."

        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Form1.Label5.Text = "Select a question to answer."

        Me.Close()
    End Sub

End Class
