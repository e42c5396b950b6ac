Public Class Form1

    ''' <summary>
    ''' Column 3 buttons open the C1 dialogs and column 1 buttons open the C3 dialogs, so the dialog
    ''' prefix does not match the button's category number.
    ''' </summary>
    Private Sub Cat3Val4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat3Val4.Click

        ' The status is set before ShowDialog because ShowDialog blocks until the question dialog
        ' closes.
        Label5.Text = "Waiting for answer..."
        C1V4.ShowDialog()
    End Sub

    Private Sub Cat3Val3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat3Val3.Click

        Label5.Text = "Waiting for answer..."
        C1V3.ShowDialog()
    End Sub

    Private Sub Cat3Val2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat3Val2.Click

        Label5.Text = "Waiting for answer..."
        C1V2.ShowDialog()
    End Sub

    Private Sub Cat3Val1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat3Val1.Click

        Label5.Text = "Waiting for answer..."
        C1V1.ShowDialog()
    End Sub

    Private Sub Cat2Val4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat2Val4.Click

        Label5.Text = "Waiting for answer..."
        C2V4.ShowDialog()
    End Sub

    Private Sub Cat2Val3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat2Val3.Click

        Label5.Text = "Waiting for answer..."
        C2V3.ShowDialog()
    End Sub

    Private Sub Cat2Val2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat2Val2.Click

        Label5.Text = "Waiting for answer..."
        C2V2.ShowDialog()
    End Sub

    Private Sub Cat2Val1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat2Val1.Click

        Label5.Text = "Waiting for answer..."
        C2V1.ShowDialog()
    End Sub

    Private Sub Cat1Val4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat1Val4.Click

        Label5.Text = "Waiting for answer..."
        C3V4.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Cat1Val3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat1Val3.Click

        Label5.Text = "Waiting for answer..."
        C3V3.ShowDialog()
    End Sub

    Private Sub Cat1Val2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat1Val2.Click

        Label5.Text = "Waiting for answer..."
        C3V2.ShowDialog()
    End Sub

    Private Sub Cat1Val1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cat1Val1.Click

        Label5.Text = "Waiting for answer..."
        C3V1.ShowDialog()
    End Sub

    Private Sub ProceedToFinal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProceedToFinal.Click

        ' ProceedToFinal is enabled only between Start and New Game, so Final opens only while a
        ' game is running.
        Label5.Text = "Final Jeopardy is in progress..."
        Final.ShowDialog()
        'The windows form "Final" is displayed
        'in response to clicking the "Proceed to Final Jeopardy"
        'button on the main game board.
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        AppInfo.ShowDialog()
        'The windows form "AppInfo" is displayed
        'in response to clicking the "App Info" button
        'on the main game board.
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Dim intResponse As MsgBoxResult

        intResponse = MsgBox("Current game data will be lost.  Are you sure you want to continue?",
                            MsgBoxStyle.YesNo, "C&B Jeopardy")

        ' Any answer other than Yes leaves the current game untouched.
        If intResponse = vbYes Then
            ' These settings restore the designer's startup state, so exactly one of the Start and
            ' New Game links is enabled at any time.
            LinkLabel1.Enabled = False
            LinkLabel2.Enabled = True
            GroupBox2.Enabled = False
            ProceedToFinal.Enabled = False
            Label4.Text = "-"
            Label5.Text = "New Game Started - Click the start button to begin."
        End If
        'Enables the user to begin a new game.  Before proceeding, the user is
        '"Are you sure you want to continue, etc...."  If the user, responds
        '"Yes", then the game is setup; if the user, responds "No" the current
        'game continues.
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LinkLabel2.Enabled = False
        LinkLabel1.Enabled = True
        ' This is the only place that enables GroupBox2, which holds all twelve question buttons,
        ' so nothing can be picked before Start.
        GroupBox2.Enabled = True
        ProceedToFinal.Enabled = True
        ' A score of "0" marks a game in progress; "-" means no game has started.
        Label4.Text = "0"
        Label5.Text = "Select a question to answer."
        'Enables the user to begin playing the game.
    End Sub

End Class
