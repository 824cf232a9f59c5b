Partial Public Class AKB48
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by every Spin call, so each draw continues one random sequence.
    ''' </summary>
    Private ReadOnly rnd As New Random
    'ラウンド数
    Private round As Integer
    'All-stars show: 写真を上げた距離と、表示したメンバーの数
    Private up As Integer
    Private showNo As Integer

    'スタート
    Private Sub st_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles st.Click
        round += 1
        rou1.Visible = True
        rou2.Text = round
        rou2.Visible = True
        st.Visible = False
        sto.Visible = True
        ' suro2 counts the remaining chances and starts at 2, so after two uses suro1 stays
        ' disabled in later rounds.
        suro1.Enabled = CInt(suro2.Text) > 0
        ' Called directly so a member is shown at once, before Timer1's first tick.
        Spin(sender, e)
        Timer1.Start()
    End Sub

    '回転: メンバーを一人表示、その番号をTextBox1へ
    Private Sub Spin(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick, Timer2.Tick
        ' The upper bound is exclusive, so n is 1 to 67, one number for each ts and n control.
        Dim n As Integer = rnd.Next(1, 68)
        sel1.Image = Member(n).BackgroundImage
        ' sto_Click and n_Click read the drawn number back from here.
        TextBox1.Text = n
    End Sub

    'スローチャンス
    Private Sub suro1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles suro1.Click
        Timer1.Stop()
        ' Spin handles Timer2 as well, so the slot keeps turning on the other timer.
        Timer2.Start()
        suro2.Text = CInt(suro2.Text) - 1
        suro1.Enabled = False
    End Sub

    'ストップ
    Private Sub sto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sto.Click
        Timer1.Stop()
        ' Both are stopped because either one may be driving Spin at this point.
        Timer2.Stop()
        ' The round's points are the member's Tag times 10; a Tag of "3" gives 30.
        rou4.Text = CInt(Member(CInt(TextBox1.Text)).Tag) * 10
        rou3.Visible = True
        rou4.Visible = True
        erabu.Visible = True
        NamesEnabled(True)
        sto.Visible = False
        suro1.Enabled = False
    End Sub

    '回答
    Private Sub n_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            n1.Click, n2.Click, n3.Click, n4.Click, n5.Click, n6.Click, n7.Click, n8.Click, n9.Click, n10.Click, _
            n11.Click, n12.Click, n13.Click, n14.Click, n15.Click, n16.Click, n17.Click, n18.Click, n19.Click, n20.Click, _
            n21.Click, n22.Click, n23.Click, n24.Click, n25.Click, n26.Click, n27.Click, n28.Click, n29.Click, n30.Click, _
            n31.Click, n32.Click, n33.Click, n34.Click, n35.Click, n36.Click, n37.Click, n38.Click, n39.Click, n40.Click, _
            n41.Click, n42.Click, n43.Click, n44.Click, n45.Click, n46.Click, n47.Click, n48.Click, n49.Click, n50.Click, _
            n51.Click, n52.Click, n53.Click, n54.Click, n55.Click, n56.Click, n57.Click, n58.Click, n59.Click, n60.Click, _
            n61.Click, n62.Click, n63.Click, n64.Click, n65.Click, n66.Click, n67.Click
        ' Disabling the buttons first means a round can be answered only once.
        NamesEnabled(False)
        erabu.Visible = False
        ' The clicked button counts as right only if its name matches the drawn number, e.g. n12
        ' when TextBox1 holds "12".
        If CType(sender, Button).Name = "n" & TextBox1.Text Then
            tokei.Text = CInt(tokei.Text) + CInt(rou4.Text)
        End If
        If round < 5 Then
            Timer3.Start()
        Else
            Timer4.Start()
        End If
    End Sub

    '次のラウンドへ
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Stopping on the first tick makes this a one-shot delay before Start reappears.
        Timer3.Stop()
        st.Visible = True
    End Sub

    '結果
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Timer4.Stop()
        keka3.Text = tokei.Text
        keka1.Visible = True
        keka2.Visible = True
        keka3.Visible = True
        ' The all-stars show starts only when tokei reaches mankei.
        If CInt(tokei.Text) >= CInt(mankei.Text) Then
            ending1.Start()
        End If
    End Sub

    'All-stars show: 写真を窓の中まで上げる
    Private Sub ending1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ending1.Tick
        endp1.Top -= 10
        endp2.Top -= 10
        endp3.Top -= 10
        up += 10
        ' Only endp1 is checked; the three pictures move together, and the 10 px steps stop at the
        ' first tick whose bottom is inside the client area.
        If endp1.Bottom <= Me.ClientSize.Height Then
            ending1.Stop()
            ending2.Start()
        End If
    End Sub

    'All-stars show: A, K, B の全員を順に表示
    Private Sub ending2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ending2.Tick
        showNo += 1
        Dim name As String
        ' Ticks 1–22 give a1–a22, 23–44 give k1–k22, and 45–67 give b1–b23; tick 45, for example,
        ' gives b1.
        If showNo <= 22 Then
            name = "a" & showNo
        ElseIf showNo <= 44 Then
            name = "k" & (showNo - 22)
        Else
            name = "b" & (showNo - 44)
        End If
        sel1.Image = Me.Controls(name).BackgroundImage
        If showNo = 67 Then
            ending2.Stop()
            ' Reset so a later show starts again from a1.
            showNo = 0
            ending3.Start()
        End If
    End Sub

    'All-stars show: 終わり
    Private Sub ending3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ending3.Tick
        ending3.Stop()
        EndPicturesBack()
    End Sub

    'リセット
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' Stops each timer held in components, so none ticks into the restored state.
        For Each t As Timer In components.Components
            t.Stop()
        Next
        tokei.Text = 0
        round = 0
        rou1.Visible = False
        rou2.Visible = False
        rou3.Visible = False
        rou4.Visible = False
        suro2.Text = 2
        suro1.Enabled = False
        st.Visible = True
        sto.Visible = False
        erabu.Visible = False
        keka1.Visible = False
        keka2.Visible = False
        keka3.Visible = False
        NamesEnabled(False)
        sel1.Image = Nothing
        showNo = 0
        ' Undoes a rise that was interrupted partway through ending1.
        EndPicturesBack()
    End Sub

    '読んでね
    Private Sub yonde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yonde.Click
        MessageBox.Show(setu.Text)
    End Sub

    Private Function Member(ByVal n As Integer) As PictureBox
        Return CType(Me.Controls("ts" & n), PictureBox)
    End Function

    Private Sub EndPicturesBack()
        endp1.Top += up
        endp2.Top += up
        endp3.Top += up
        ' Zeroing it makes a second call move nothing.
        up = 0
    End Sub

    Private Sub NamesEnabled(ByVal value As Boolean)
        For i As Integer = 1 To 67
            Me.Controls("n" & i).Enabled = value
        Next
    End Sub

End Class
