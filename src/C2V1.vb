''' <summary>
''' Scores a 100-point question: OK converts the score in Form1's Label4 to Double and raises it by
''' 100 only when TextBox1 exactly equals the expected answer string, then both buttons reset
''' Label5's prompt and close.
''' </summary>
Public Class C2V1
    Private FirstNum As Double
    Private SecondNum As Double

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        FirstNum = "100"
        SecondNum = Form1.Label4.Text

        Dim winMsg As String = "You Win $$$"
        Dim loseMsg As String = "BOO You Lose!!!"
        If TextBox1.Text = "Bryant" Then
            MsgBox(winMsg, , "C&B Jeopardy")
            ' For example, a score of "300" becomes "400", while a wrong answer leaves the label
            ' unchanged.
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
