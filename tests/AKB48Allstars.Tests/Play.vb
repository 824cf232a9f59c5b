'Drives form AKB48 as a player and its clock would: clicks and timer ticks are raised, not waited for.
Module Play

    Function NewGame() As AKB48
        Dim f As New AKB48
        f.Show()
        Return f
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

    Sub AssertNamesEnabled(ByVal f As AKB48, ByVal enabled As Boolean)
        For i = 1 To 67
            Assert.Equal(enabled, f.Controls("n" & i).Enabled)
        Next
    End Sub
End Module
