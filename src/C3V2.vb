''' <summary>
''' Dialog for a 200-point question that works the same way: a matching answer in TextBox1 adds 200
''' to the score text in Form1.Label4, and either button resets Form1's Label5 prompt before
''' closing.
''' </summary>
Public Class C3V2
    Private FirstNum As Double
    Private SecondNum As Double
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        FirstNum = "200"
        SecondNum = Form1.Label4.Text
        Dim winMsg As String = "You Win $$$"
        Dim loseMsg As String = "BOO You Lose"
        If TextBox1.Text = "2500" Then
            MsgBox(winMsg, , "C&B Jeopardy")
            ' Both operands are Double, so this adds numbers rather than joining text: a score of
            ' 350 becomes 550, which is then written back as text.
            Form1.Label4.Text = FirstNum + SecondNum
        Else
            MsgBox(loseMsg, , "C&B Jeopardy")
        End If
        Form1.Label5.Text = "Select a question to answer."
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Form1.Label5.Text = "Select a question to answer."
        Me.Close()
    End Sub


End Class
