''' <summary>
''' Dialog for a 100-point question: OK compares the typed answer with one fixed string, on a match
''' adds 100 to the score text in Form1.Label4, then resets Form1.Label5 and closes.
''' </summary>
Public Class C1V1
    Dim FirstNum As Double
    Dim SecondNum As Double

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        FirstNum = CDbl("100")
        ' Label4 must hold numeric text or CDbl throws here, before any message box appears.
        SecondNum = CDbl(Form1.Label4.Text)
        Dim Title As String = "A&S Jeopardy"
        Dim Win As String = "You Win $$$" ' Define message.
        Dim Lose As String = "BOO You Lose!!!" ' Define message.
        If TextBox1.Text = "Alex" Then
            MsgBox(Win, , Title)
            ' The Double sum is written back as text, so a score of 200 becomes 300.
            Form1.Label4.Text = FirstNum + SecondNum
        Else
            MsgBox(Lose, , Title)
        End If
        Form1.Label5.Text = "Select a question to answer."
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Form1.Label5.Text = "Select a question to answer."
        Me.Close()
    End Sub

End Class
