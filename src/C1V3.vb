''' <summary>
''' Dialog for a 300-point question: OK shows a win or lose box, adds 300 to the numeric text in
''' Form1.Label4 only on an exact answer match, and always resets the prompt and closes.
''' </summary>
Public Class C1V3
    Dim FirstNum As Double
    Dim SecondNum As Double

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        FirstNum = CDbl("300")
        SecondNum = CDbl(Form1.Label4.Text)
        Dim Title As String = "A&S Jeopardy"
        Dim Win As String = "You Win $$$" ' Define message.
        Dim Lose As String = "BOO You Lose!!!" ' Define message.
        If TextBox1.Text = "Anything" Then
            MsgBox(Win, , Title)
            Form1.Label4.Text = FirstNum + SecondNum
        Else
            MsgBox(Lose, , Title)
        End If
        ' Runs on both branches, so the board prompt returns whatever the answer.
        Form1.Label5.Text = "Select a question to answer."
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Form1.Label5.Text = "Select a question to answer."
        Me.Close()
    End Sub

End Class
