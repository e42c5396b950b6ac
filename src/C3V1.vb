''' <summary>
''' Dialog for a 100-point question: OK checks TextBox1 against a fixed answer and, on a match, adds
''' the points to Form1's score in Label4; both buttons restore Form1's prompt in Label5 and close
''' the dialog.
''' </summary>
Public Class C3V1
    Private FirstNum As Double
    Private SecondNum As Double
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        FirstNum = "100"
        ' Label4 must hold numeric text, because it is converted to Double here.
        SecondNum = Form1.Label4.Text
        Dim winMsg As String = "You Win $$$"
        Dim loseMsg As String = "BOO You Lose!!!"
        If TextBox1.Text = "Dark Magician" Then
            MsgBox(winMsg, , "C&B Jeopardy")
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
