''' <summary>
''' Checks the end of a game and the reset. After five rounds, a tokei below mankei gives no
''' all-stars show. Reaching mankei runs ending1, ending2 and ending3 in turn and returns the
''' pictures to their starting tops. Label3 must restore a fresh game both after a round and partway
''' through the show, and yonde must show setu's text in a message box.
''' </summary>
Public Class ShowResetRulesTests
    Inherits GameTests

    <Fact>
    Sub FullMarkEndsInTheAllStarsShowAndLessDoesNot()
        Dim low = NewGame()
        PlayGame(low, "99")
        Tick(low.Timer4)
        Assert.False(low.ending1.Enabled)

        Dim f = NewGame()
        PlayGame(f, f.mankei.Text)
        Tick(f.Timer4)
        Assert.True(f.ending1.Enabled)
        Dim pictures = {f.endp1, f.endp2, f.endp3}
        Dim tops = pictures.Select(Function(p) p.Top).ToArray()
        Assert.True(pictures.All(Function(p) p.Bottom > f.ClientSize.Height))
        Tick(f.ending1)
        ' A single ending1 tick moves each picture up by exactly 10.
        Assert.Equal(tops.Select(Function(t) t - 10), pictures.Select(Function(p) p.Top))
        ' Limited to 100 ticks so that a rise which never stops fails the test instead of hanging
        ' it.
        For i = 1 To 100
            If Not f.ending1.Enabled Then Exit For
            Tick(f.ending1)
        Next
        For Each p In pictures
            ' Because the 10 px steps stop at the first bottom inside the client area, each
            ' picture ends at most 9 px above the edge.
            Assert.InRange(p.Bottom, f.ClientSize.Height - 9, f.ClientSize.Height)
        Next
        ' The expected order is a1–a22, k1–k22, then b1–b23: 67 names, one per ending2 tick.
        Dim members = Enumerable.Range(1, 22).Select(Function(i) "a" & i) _
            .Concat(Enumerable.Range(1, 22).Select(Function(i) "k" & i)) _
            .Concat(Enumerable.Range(1, 23).Select(Function(i) "b" & i))
        For Each name In members
            Assert.True(f.ending2.Enabled)
            Tick(f.ending2)
            Assert.Same(f.Controls(name).BackgroundImage, f.sel1.Image)
        Next
        Assert.False(f.ending2.Enabled)
        Assert.True(f.ending3.Enabled)
        Tick(f.ending3)
        Assert.False(f.ending3.Enabled)
        Assert.Equal(tops, pictures.Select(Function(p) p.Top))
    End Sub

    <Fact>
    Sub ResetGivesAFreshGameAfterARoundAndInTheShow()
        Dim f = NewGame()
        Click(f.st)
        Click(f.suro1)
        Click(f.sto)
        Click(NameButton(f, True))
        Click(f.Label3)
        AssertFresh(f)
        Click(f.st)
        Assert.Equal("1", f.rou2.Text)
        Assert.True(f.suro1.Enabled)

        Dim top = f.endp1.Top
        Click(f.Label3)
        PlayGame(f, f.mankei.Text)
        Tick(f.Timer4)
        ' One tick leaves the pictures 10 px up, so the reset must undo a partial rise.
        Tick(f.ending1)
        Click(f.Label3)
        AssertFresh(f)
        Assert.Equal(top, f.endp1.Top)
    End Sub

    Private Sub AssertFresh(ByVal f As AKB48)
        For Each t In Timers(f)
            Assert.False(t.Enabled)
        Next
        Assert.Equal("0", f.tokei.Text)
        For Each c In {f.rou1, f.rou2, f.rou3, f.rou4, f.sto, f.erabu, f.keka1, f.keka2, f.keka3}
            Assert.False(c.Visible)
        Next
        Assert.Equal("2", f.suro2.Text)
        Assert.False(f.suro1.Enabled)
        Assert.True(f.st.Visible)
        AssertNamesEnabled(f, False)
        Assert.Null(f.sel1.Image)
    End Sub

    <Fact>
    Sub YondeShowsTheRules()
        Dim f = NewGame()
        Dim shown As String = Nothing
        ' MessageBox.Show blocks inside Click, so this timer ticks within the box's modal loop,
        ' reads its text and closes it, letting Click return.
        Dim closer As New Timer With {.Interval = 300}
        AddHandler closer.Tick,
            Sub()
                closer.Stop()
                'Mono's message box, which keeps its text in the field msgbox_text.
                Dim box = Application.OpenForms.Cast(Of Form).Single(Function(o) o.GetType().Name = "MessageBoxForm")
                shown = CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                box.Close()
            End Sub
        closer.Start()
        Click(f.yonde)
        Assert.Equal(f.setu.Text, shown)
    End Sub
End Class
