''' <summary>
''' Plays single rounds through the Play helpers, raising clicks and timer ticks directly instead of
''' waiting for them. The tests follow a round's path: st starts Timer1, suro1 swaps it for Timer2,
''' and sto halts the slot and opens the name buttons. A name click then scores and arms Timer3, or
''' Timer4 after round five. At each step the tests check visibility, timer states and the tokei
''' total.
''' </summary>
Public Class QuizRoundTests
    Inherits GameTests

    <Fact>
    Sub StartBeginsTheRoundAndTurnsTheSlot()
        Dim f = NewGame()
        Click(f.st)
        Assert.True(f.rou1.Visible)
        Assert.Equal("1", f.rou2.Text)
        'The number is drawn too: rou2 holds navy pixels.
        Using b As New Bitmap(f.rou2.Width, f.rou2.Height)
            f.rou2.DrawToBitmap(b, New Rectangle(0, 0, b.Width, b.Height))
            ' Renders the label and passes if any one pixel is Color.Navy, which shows the number
            ' was actually drawn and not just set.
            Assert.Contains(Enumerable.Range(0, b.Width * b.Height), Function(i) b.GetPixel(i Mod b.Width, i \ b.Width).ToArgb() = Color.Navy.ToArgb())
        End Using
        Assert.False(f.st.Visible)
        Assert.True(f.sto.Visible)
        Assert.True(f.suro1.Enabled)
        Assert.True(f.Timer1.Enabled)
        Tick(f.Timer1)
        Dim n = CInt(f.TextBox1.Text)
        Assert.InRange(n, 1, 67)
        Assert.Same(f.Controls("ts" & n).BackgroundImage, f.sel1.Image)
    End Sub

    <Fact>
    Sub SlowChanceTurnsTheSlotOnTimer2TwiceAGame()
        Dim f = NewGame()
        ' chancesLeft takes the values 1 and then 0, matching suro2 after each use, counted down
        ' from 2.
        For chancesLeft = 1 To 0 Step -1
            Click(f.st)
            Click(f.suro1)
            Assert.False(f.Timer1.Enabled)
            Assert.True(f.Timer2.Enabled)
            Assert.Equal(CStr(chancesLeft), f.suro2.Text)
            Assert.False(f.suro1.Enabled)
            ' Cleared so the range check proves the Timer2 tick wrote a new number.
            f.TextBox1.Text = ""
            Tick(f.Timer2)
            Assert.InRange(CInt(f.TextBox1.Text), 1, 67)
            Click(f.sto)
            Assert.False(f.Timer2.Enabled)
            Click(NameButton(f, True))
            Tick(f.Timer3)
        Next
        ' In the third round suro2 is 0, so st must leave suro1 disabled.
        Click(f.st)
        Assert.True(f.Timer1.Enabled)
        Assert.False(f.suro1.Enabled)
    End Sub

    <Fact>
    Sub StopHaltsTheSlotAndOpensTheNames()
        Dim f = NewGame()
        Click(f.st)
        Tick(f.Timer1)
        Click(f.sto)
        Dim n = CInt(f.TextBox1.Text)
        Assert.False(f.Timer1.Enabled)
        Assert.Equal(CStr(CInt(f.Controls("ts" & n).Tag) * 10), f.rou4.Text)
        Assert.True(f.rou3.Visible)
        Assert.True(f.rou4.Visible)
        Assert.True(f.erabu.Visible)
        Assert.False(f.sto.Visible)
        Assert.False(f.suro1.Enabled)
        AssertNamesEnabled(f, True)
    End Sub

    <Fact>
    Sub RightNameAddsItsPointsAndWrongNameNone()
        Dim f = NewGame()
        Click(f.st)
        Click(f.sto)
        Dim points = f.rou4.Text
        Click(NameButton(f, True))
        ' tokei starts at 0, so one right answer leaves it equal to that round's rou4.
        Assert.Equal(points, f.tokei.Text)
        Assert.False(f.erabu.Visible)
        AssertNamesEnabled(f, False)
        Assert.False(f.st.Visible)
        Tick(f.Timer3)
        Assert.False(f.Timer3.Enabled)
        Assert.True(f.st.Visible)

        Click(f.st)
        Click(f.sto)
        Click(NameButton(f, False))
        Assert.Equal(points, f.tokei.Text)
    End Sub

    <Fact>
    Sub FiveRoundsEndInTheResult()
        Dim f = NewGame()
        Dim score = 0
        For r = 1 To 5
            Click(f.st)
            Click(f.sto)
            ' Every answer below is right, so the expected total is the sum of each round's rou4.
            score += CInt(f.rou4.Text)
            Click(NameButton(f, True))
            If r < 5 Then
                Assert.False(f.Timer4.Enabled)
                Tick(f.Timer3)
            End If
        Next
        Assert.False(f.Timer3.Enabled)
        Assert.True(f.Timer4.Enabled)
        Assert.False(f.keka1.Visible)
        Tick(f.Timer4)
        Assert.False(f.Timer4.Enabled)
        Assert.True(f.keka1.Visible)
        Assert.True(f.keka2.Visible)
        Assert.True(f.keka3.Visible)
        Assert.Equal(CStr(score), f.keka3.Text)
        Assert.Equal(CStr(score), f.tokei.Text)
        Assert.False(f.st.Visible)
    End Sub
End Class
