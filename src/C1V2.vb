''' <summary>
''' Dialog for a 200-point question: an answer exactly equal to the fixed string adds 200 to the
''' score in Form1.Label4, while any other answer leaves it unchanged; either way the prompt resets
''' and the dialog closes.
''' </summary>
Public Class C1V2

    Dim FirstNum As Double
    Dim SecondNum As Double

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        FirstNum = CDbl("200")
        SecondNum = CDbl(Form1.Label4.Text)
        Dim Title As String = "A&S Jeopardy"
        Dim Win As String = "You Win $$$" ' Define message.
        Dim Lose As String = "BOO You Lose!!!" ' Define message.
        If TextBox1.Text = "Alex and Sam" Then
            MsgBox(Win, , Title)
            Form1.Label4.Text = FirstNum + SecondNum
        Else
            MsgBox(Lose, , Title)
        End If
        Form1.Label5.Text = "Select a question to answer."
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel skips scoring and only restores the prompt in Form1.Label5.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Form1.Label5.Text = "Select a question to answer."
        Me.Close()
    End Sub


End Class
