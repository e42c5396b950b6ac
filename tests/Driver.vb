Imports System.Reflection
Imports Jeopardy_2._0

' The program's default instances live per thread, so every test runs on one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True, MaxParallelThreads:=1)>

''' <summary>Works the program as a player does: clicks the board and answers its modal dialogs.</summary>
Friend Module Driver

    ''' <summary>A new board, shown, in the program's default instance.</summary>
    Function NewBoard() As Form1
        Jeopardy_2._0.My.MyProject.Forms.Form1 = Nothing
        Dim board As Form1 = Jeopardy_2._0.My.MyProject.Forms.Form1
        board.Show()
        Return board
    End Function

    ''' <summary>A new board after Start!.</summary>
    Function StartedBoard() As Form1
        Dim board = NewBoard()
        ClickLink(board.LinkLabel2)
        Return board
    End Function

    ''' <summary>Clicks a link as a mouse does: only while it is enabled.</summary>
    Sub ClickLink(link As LinkLabel)
        If Not link.Enabled Then Return
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>Types the answer into a question dialog and clicks Continue.</summary>
    Function Answer(text As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls("TextBox1").Text = text
                   Press(f, "OK_Button")
               End Sub
    End Function

    ''' <summary>Clicks the named button of the form, or, in a message box, the button with that text.</summary>
    Function Press(name As String) As Action(Of Form)
        Return Sub(f) Press(f, name)
    End Function

    Private Sub Press(f As Form, name As String)
        Dim target As Control = Nothing
        For Each c As Control In f.Controls.Find(name, True)
            target = c
        Next
        For Each c As Control In f.Controls
            If TypeOf c Is Button AndAlso c.Text = name Then target = c
        Next
        ' A click made inside the timer's Tick hangs under Mono, so it is posted.
        f.BeginInvoke(New Action(AddressOf CType(target, Button).PerformClick))
    End Sub

    ''' <summary>
    ''' Runs click while a timer handles, in order, each window that it opens: a step for each.
    ''' A window past the steps is closed, and so is every window still open after ten seconds,
    ''' which fails the test. Returns the texts of the message boxes shown.
    ''' </summary>
    Function Play(click As Action, ParamArray steps() As Action(Of Form)) As List(Of String)
        Dim seen As New List(Of Form)
        Dim messages As New List(Of String)
        Dim ticks = 0
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ticks += 1
                If ticks = 200 Then
                    For Each f As Form In Application.OpenForms
                        If f.Visible AndAlso TypeOf f IsNot Form1 Then f.BeginInvoke(New Action(AddressOf f.Close))
                    Next
                End If
                For Each f As Form In Application.OpenForms
                    If Not f.Visible OrElse TypeOf f Is Form1 OrElse seen.Contains(f) Then Continue For
                    seen.Add(f)
                    Dim field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If field IsNot Nothing Then messages.Add(CStr(field.GetValue(f)))
                    If seen.Count <= steps.Length Then
                        steps(seen.Count - 1)(f)
                    Else
                        f.BeginInvoke(New Action(AddressOf f.Close))
                    End If
                    Exit For
                Next
            End Sub
        timer.Start()
        Try
            click()
        Finally
            timer.Dispose()
        End Try
        Assert.True(ticks < 200, "a window stayed open")
        Return messages
    End Function

End Module
