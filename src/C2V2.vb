''' <summary>
''' Scores a 200-point question: OK adds 200 to the score in Form1's Label4 only when TextBox1
''' exactly equals the expected answer string, so extra spaces count as wrong, and both buttons
''' reset Label5's prompt and close.
''' </summary>
Public Class C2V2
    Private FirstNum As Double
    Private SecondNum As Double

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        FirstNum = "200"
        SecondNum = Form1.Label4.Text

        Dim winMsg As String = "You Win $$$"
        Dim loseMsg As String = "BOO You Lose!!!"
        If TextBox1.Text = "Brett Favre" Then
            MsgBox(winMsg, , "C&B Jeopardy")
            ' The Double sum is written back as text, for example "0" plus 200 displays "200".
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
