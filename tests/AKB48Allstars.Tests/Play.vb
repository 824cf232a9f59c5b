'Drives form AKB48 as a player and its clock would: clicks and timer ticks are raised, not waited for.
Module Play

    Function Timers(ByVal f As AKB48) As Timer()
        Return {f.Timer1, f.Timer2, f.Timer3, f.Timer4, f.ending1, f.ending2, f.ending3}
    End Function

    Sub Raise(ByVal target As Object, ByVal method As String)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
    End Sub

    Sub Click(ByVal c As Control)
        Raise(c, "OnClick")
    End Sub

    Sub Tick(ByVal t As Timer)
        Raise(t, "OnTick")
    End Sub

    'The name button of the member the slot stopped on (TextBox1), or of another member.
    Function NameButton(ByVal f As AKB48, ByVal right As Boolean) As Control
        Dim n = CInt(f.TextBox1.Text)
        Return f.Controls("n" & If(right, n, n Mod 67 + 1))
    End Function

    'Five rounds of Start, Stop and a wrong name, then the score is set: the result is next, on Timer4.
    Sub PlayGame(ByVal f As AKB48, ByVal score As String)
        For r = 1 To 5
            If r > 1 Then Tick(f.Timer3)
            Click(f.st)
            Click(f.sto)
            Click(NameButton(f, False))
        Next
        f.tokei.Text = score
    End Sub

    Sub AssertNamesEnabled(ByVal f As AKB48, ByVal enabled As Boolean)
        For i = 1 To 67
            Assert.Equal(enabled, f.Controls("n" & i).Enabled)
        Next
    End Sub
End Module

'Tests of a game: each makes its windows with NewGame, and they are closed after the test with their
'timers, which disposing the form leaves running (a later message box would let them tick).
Public MustInherit Class GameTests
    Implements IDisposable

    Private ReadOnly games As New List(Of AKB48)

    Protected Function NewGame() As AKB48
        Dim f As New AKB48
        games.Add(f)
        f.Show()
        Return f
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In games
            For Each t In Timers(f)
                t.Dispose()
            Next
            f.Dispose()
        Next
    End Sub
End Class
