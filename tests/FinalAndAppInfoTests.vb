Imports Jeopardy_2._0

''' <summary>
''' Checks the Final Jeopardy dialog and the about dialog through the driver's Play helper. Each
''' test captures a value while its dialog is open, then asserts on the board or the dialog after it
''' closes.
''' </summary>
Public Class FinalAndAppInfoTests

    <Fact>
    Sub FinalJeopardyAddsAThousandAndResetsThePrompt()
        Dim board = StartedBoard()
        Dim prompt As String = Nothing

        Dim shown = Play(AddressOf board.ProceedToFinal.PerformClick,
                         Sub(f)
                             ' This is read while the final dialog is still open, which is the
                             ' only time the in-progress prompt is visible.
                             prompt = board.Label5.Text
                             Answer("Jeopardy")(f)
                         End Sub,
                         Press("OK"))

        Assert.Equal("Final Jeopardy is in progress...", prompt)
        Assert.Equal({"You Win $$$"}, shown)
        Assert.Equal("1000", board.Label4.Text)
        Assert.Equal("Select a question to answer.", board.Label5.Text)
    End Sub

    <Fact>
    Sub AppInfoShowsTheVersionAndOKClosesIt()
        Dim board = NewBoard()
        Dim version As String = Nothing

        Play(AddressOf board.Button2.PerformClick,
             Sub(f)
                 version = f.Controls("Label2").Text
                 Press("OK_Button")(f)
             End Sub)

        ' Label2 holds "Version " followed by the assembly version, so a containment check is
        ' enough.
        Assert.Contains(GetType(Form1).Assembly.GetName().Version.ToString(), version)
        Assert.False(Jeopardy_2._0.My.MyProject.Forms.AppInfo.Visible)
    End Sub

End Class
