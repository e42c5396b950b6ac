Imports Jeopardy_2._0

''' <summary>
''' Opens question dialogs from a started board and answers them. The right-answer theory runs once
''' per data row, and a separate test checks that a wrong answer leaves the score alone.
''' </summary>
Public Class QuestionDialogTests

    <Theory>
    <InlineData("Cat2Val3", "Sports For 300", "Golf", "300")>
    <InlineData("Cat2Val4", "Sports For 400", "9", "400")>
    <InlineData("Cat1Val4", "Yu-Gi-Oh! For 400", "3000", "400")>
    Sub RightAnswerAddsTheValue(button As String, title As String, right As String, score As String)
        ' The score starts at "0", so the expected score in each row equals that question's value.
        Dim board = StartedBoard()
        Dim opened As String = Nothing

        ' Looking the button up by name in GroupBox2 lets each data row drive its own question.
        Dim shown = Play(AddressOf CType(board.GroupBox2.Controls(button), Button).PerformClick,
                         Sub(f)
                             ' The dialog title shows which question the button actually opened.
                             opened = f.Text
                             Answer(right)(f)
                         End Sub,
                         Press("OK"))

        Assert.Equal(title, opened)
        Assert.Equal({"You Win $$$"}, shown)
        Assert.Equal(score, board.Label4.Text)
        Assert.Equal("Select a question to answer.", board.Label5.Text)
    End Sub

    <Fact>
    Sub WrongAnswerLeavesTheScore()
        Dim board = StartedBoard()

        ' "Nine" is not the expected text "9", so no points are added.
        Dim shown = Play(AddressOf board.Cat2Val4.PerformClick, Answer("Nine"), Press("OK"))

        Assert.Equal({"BOO You Lose!!!"}, shown)
        Assert.Equal("0", board.Label4.Text)
        Assert.Equal("Select a question to answer.", board.Label5.Text)
    End Sub

End Class
