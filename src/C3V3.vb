''' <summary>
''' Dialog for a 300-point question: OK adds 300 to Form1's Label4 score when TextBox1 holds the
''' expected answer, shows a win or lose message either way, then resets Label5 and closes.
''' </summary>
Public Class C3V3
    Private FirstNum As Double
    Private SecondNum As Double
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        FirstNum = "300"
        SecondNum = Form1.Label4.Text
        Dim winMsg As String = "You Win $$$"
        Dim loseMsg As String = "BOO You Lose!!!"
        If TextBox1.Text = "4" Then
            MsgBox(winMsg, , "C&B Jeopardy")
            Form1.Label4.Text = FirstNum + SecondNum
        Else
            MsgBox(loseMsg, , "C&B Jeopardy")
        End If
        Form1.Label5.Text = "Select a question to answer."
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel closes without showing a message and leaves the score in Label4 unchanged.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Form1.Label5.Text = "Select a question to answer."
        Me.Close()
    End Sub
End Class
