Partial Public Class AKB48
    Inherits System.Windows.Forms.Form

    Private ReadOnly rnd As New Random
    Private round As Integer

    'スタート
    Private Sub st_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles st.Click
        round += 1
        rou1.Visible = True
        rou2.Text = round
        rou2.Visible = True
        st.Visible = False
        sto.Visible = True
        suro1.Enabled = CInt(suro2.Text) > 0
        Spin(sender, e)
        Timer1.Start()
    End Sub

    '回転: メンバーを一人表示、その番号をTextBox1へ
    Private Sub Spin(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick, Timer2.Tick
        Dim n As Integer = rnd.Next(1, 68)
        sel1.Image = Member(n).BackgroundImage
        TextBox1.Text = n
    End Sub

    'スローチャンス
    Private Sub suro1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles suro1.Click
        Timer1.Stop()
        Timer2.Start()
        suro2.Text = CInt(suro2.Text) - 1
        suro1.Enabled = False
    End Sub

    'ストップ
    Private Sub sto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sto.Click
        Timer1.Stop()
        Timer2.Stop()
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
        NamesEnabled(False)
        erabu.Visible = False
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
    End Sub

    Private Function Member(ByVal n As Integer) As PictureBox
        Return CType(Me.Controls("ts" & n), PictureBox)
    End Function

    Private Sub NamesEnabled(ByVal value As Boolean)
        For i As Integer = 1 To 67
            Me.Controls("n" & i).Enabled = value
        Next
    End Sub

End Class
