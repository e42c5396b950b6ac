Imports System.Threading
Imports Jeopardy_2._0

''' <summary>
''' Plays the board as a player would, using the driver's helpers. One test runs the whole program
''' on its own thread and quits it. The others start from a fresh board and check the score in
''' Label4, the prompt in Label5, and which controls are enabled after Start!, answers, Back and New
''' Game.
''' </summary>
Public Class BoardTests

    <Fact>
    Sub TheProgramShowsTheBoardAndQuitGameEndsIt()
        Dim shown As Boolean
        Dim answered As Form = Nothing
        ' Windows Forms needs an STA thread with its own message loop, so Application.Run blocks
        ' this thread and not the test's.
        Dim program As New Thread(
            Sub()
                ' A Forms timer ticks on this thread's message loop, so the first tick comes only
                ' after Run has shown the main form.
                Dim timer As New System.Windows.Forms.Timer With {.Interval = 200}
                AddHandler timer.Tick,
                    Sub()
                        timer.Stop()
                        Dim board = Jeopardy_2._0.My.MyProject.Forms.Form1
                        ' This is recorded before any click, so it reflects the board as the
                        ' program first shows it.
                        shown = board.Visible AndAlso board Is Jeopardy_2._0.My.MyProject.Application.ApplicationContext.MainForm
                        ' The clicks are posted rather than made inside Tick, for the same reason
                        ' the driver's Press posts its clicks.
                        board.BeginInvoke(New Action(
                            Sub()
                                ClickLink(board.LinkLabel2)
                                ' Start! must come first, because the question buttons stay
                                ' disabled until the board is started.
                                Play(AddressOf board.Cat2Val1.PerformClick, Answer("Bryant"), Press("OK"))
                                answered = Jeopardy_2._0.My.MyProject.Forms.C2V1
                                ' Button1 must close the board, which ends Run and lets Join
                                ' return.
                                board.Button1.PerformClick()
                            End Sub))
                    End Sub
                timer.Start()
                Jeopardy_2._0.My.MyProject.Application.Run({})
            End Sub)
        ' As a background thread, a program that never exits cannot keep the test process alive
        ' after Join times out.
        program.IsBackground = True
        program.SetApartmentState(ApartmentState.STA)
        program.Start()

        Assert.True(program.Join(30000), "the program did not end when its board closed")
        Assert.True(shown, "the board was not the program's shown main form")
        ' Under Mono, a dialog that showed a message box and is left to its finalizer crashes the exit.
        Assert.True(answered.IsDisposed, "the answered dialog was not disposed when the program ended")
    End Sub

    <Fact>
    Sub StartEnablesTheBoard()
        Dim board = NewBoard()
        ' Before Start!, a question click shows no message box, and Final stays disabled.
        Assert.Empty(Play(AddressOf board.Cat3Val1.PerformClick))
        Assert.False(board.ProceedToFinal.Enabled)

        ClickLink(board.LinkLabel2)

        Assert.True(board.GroupBox2.Enabled)
        Assert.True(board.ProceedToFinal.Enabled)
        Assert.False(board.LinkLabel2.Enabled)
        ' Start! sets the score to "0", whereas a New Game reset leaves "-".
        Assert.Equal("0", board.Label4.Text)
        Assert.Equal("Select a question to answer.", board.Label5.Text)
    End Sub

    <Fact>
    Sub RightAnswersAddTheirValuesAndWrongOnesDoNot()
        Dim board = StartedBoard()

        Dim shown = Play(AddressOf board.Cat3Val1.PerformClick, Answer("Alex"), Press("OK"))
        Assert.Equal({"You Win $$$"}, shown)
        Assert.Equal("100", board.Label4.Text)
        Assert.Equal("Select a question to answer.", board.Label5.Text)

        ' Cat1Val2 is worth 200, so the score goes from 100 to 300.
        Play(AddressOf board.Cat1Val2.PerformClick, Answer("2500"), Press("OK"))
        Assert.Equal("300", board.Label4.Text)

        ' Clearing the prompt proves that the losing path writes it again.
        board.Label5.Text = ""
        shown = Play(AddressOf board.Cat2Val1.PerformClick, Answer("Kobe"), Press("OK"))
        Assert.Equal({"BOO You Lose!!!"}, shown)
        Assert.Equal("300", board.Label4.Text)
        Assert.Equal("Select a question to answer.", board.Label5.Text)
    End Sub

    <Fact>
    Sub BackLeavesTheScore()
        Dim board = StartedBoard()

        Dim shown = Play(AddressOf board.Cat2Val2.PerformClick, Press("Cancel_Button"))

        Assert.Empty(shown)
        Assert.Equal("0", board.Label4.Text)
        Assert.Equal("Select a question to answer.", board.Label5.Text)
    End Sub

    <Fact>
    Sub NewGameAsksAndOnlyYesResetsTheBoard()
        Dim board = StartedBoard()
        Play(AddressOf board.Cat3Val1.PerformClick, Answer("Alex"), Press("OK"))

        ' Answering No on the confirmation box must leave the score and board untouched.
        Dim shown = Play(Sub() ClickLink(board.LinkLabel1), Press("No"))
        Assert.Equal({"Current game data will be lost.  Are you sure you want to continue?"}, shown)
        Assert.Equal("100", board.Label4.Text)
        Assert.True(board.GroupBox2.Enabled)

        Play(Sub() ClickLink(board.LinkLabel1), Press("Yes"))
        Assert.Equal("-", board.Label4.Text)
        Assert.False(board.GroupBox2.Enabled)
        Assert.False(board.ProceedToFinal.Enabled)
        Assert.False(board.LinkLabel1.Enabled)
        Assert.True(board.LinkLabel2.Enabled)
    End Sub

End Class
