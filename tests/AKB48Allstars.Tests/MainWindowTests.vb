''' <summary>
''' Builds the main form as the My application's startup does, through OnCreateMainForm in a
''' subclass, and checks that it opens titled AKB48 with st shown, sto hidden, tokei at 0 and all
''' name buttons disabled.
''' </summary>
Public Class MainWindowTests

    'The program's start, reached as the My application reaches it.
    Private Class Start
        Inherits AKB48_All_stars.My.MyApplication

        Function MakeMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub MainWindowOpensReadyForAGame()
        Dim f = CType(New Start().MakeMainForm(), AKB48)
        f.Show()
        Assert.Equal("AKB48", f.Text)
        Assert.True(f.st.Visible)
        Assert.False(f.sto.Visible)
        Assert.Equal("0", f.tokei.Text)
        AssertNamesEnabled(f, False)
        f.Close()
    End Sub
End Class
