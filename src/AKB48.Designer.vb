Partial Class AKB48
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AKB48))
        Me.ts1 = New System.Windows.Forms.PictureBox
        Me.ts2 = New System.Windows.Forms.PictureBox
        Me.ts3 = New System.Windows.Forms.PictureBox
        Me.ts4 = New System.Windows.Forms.PictureBox
        Me.ts5 = New System.Windows.Forms.PictureBox
        Me.ts6 = New System.Windows.Forms.PictureBox
        Me.ts7 = New System.Windows.Forms.PictureBox
        Me.ts8 = New System.Windows.Forms.PictureBox
        Me.ts9 = New System.Windows.Forms.PictureBox
        Me.ts10 = New System.Windows.Forms.PictureBox
        Me.ts11 = New System.Windows.Forms.PictureBox
        Me.ts12 = New System.Windows.Forms.PictureBox
        Me.ts13 = New System.Windows.Forms.PictureBox
        Me.ts14 = New System.Windows.Forms.PictureBox
        Me.ts15 = New System.Windows.Forms.PictureBox
        Me.ts16 = New System.Windows.Forms.PictureBox
        Me.ts17 = New System.Windows.Forms.PictureBox
        Me.ts18 = New System.Windows.Forms.PictureBox
        Me.ts19 = New System.Windows.Forms.PictureBox
        Me.ts20 = New System.Windows.Forms.PictureBox
        Me.ts21 = New System.Windows.Forms.PictureBox
        Me.ts22 = New System.Windows.Forms.PictureBox
        Me.ts23 = New System.Windows.Forms.PictureBox
        Me.ts24 = New System.Windows.Forms.PictureBox
        Me.ts25 = New System.Windows.Forms.PictureBox
        Me.ts26 = New System.Windows.Forms.PictureBox
        Me.ts27 = New System.Windows.Forms.PictureBox
        Me.ts28 = New System.Windows.Forms.PictureBox
        Me.ts29 = New System.Windows.Forms.PictureBox
        Me.ts30 = New System.Windows.Forms.PictureBox
        Me.ts60 = New System.Windows.Forms.PictureBox
        Me.ts59 = New System.Windows.Forms.PictureBox
        Me.ts58 = New System.Windows.Forms.PictureBox
        Me.ts57 = New System.Windows.Forms.PictureBox
        Me.ts56 = New System.Windows.Forms.PictureBox
        Me.ts55 = New System.Windows.Forms.PictureBox
        Me.ts54 = New System.Windows.Forms.PictureBox
        Me.ts53 = New System.Windows.Forms.PictureBox
        Me.ts52 = New System.Windows.Forms.PictureBox
        Me.ts51 = New System.Windows.Forms.PictureBox
        Me.ts50 = New System.Windows.Forms.PictureBox
        Me.ts49 = New System.Windows.Forms.PictureBox
        Me.ts48 = New System.Windows.Forms.PictureBox
        Me.ts47 = New System.Windows.Forms.PictureBox
        Me.ts46 = New System.Windows.Forms.PictureBox
        Me.ts45 = New System.Windows.Forms.PictureBox
        Me.ts44 = New System.Windows.Forms.PictureBox
        Me.ts43 = New System.Windows.Forms.PictureBox
        Me.ts42 = New System.Windows.Forms.PictureBox
        Me.ts41 = New System.Windows.Forms.PictureBox
        Me.ts40 = New System.Windows.Forms.PictureBox
        Me.ts39 = New System.Windows.Forms.PictureBox
        Me.ts38 = New System.Windows.Forms.PictureBox
        Me.ts37 = New System.Windows.Forms.PictureBox
        Me.ts36 = New System.Windows.Forms.PictureBox
        Me.ts35 = New System.Windows.Forms.PictureBox
        Me.ts34 = New System.Windows.Forms.PictureBox
        Me.ts33 = New System.Windows.Forms.PictureBox
        Me.ts32 = New System.Windows.Forms.PictureBox
        Me.ts31 = New System.Windows.Forms.PictureBox
        Me.ts67 = New System.Windows.Forms.PictureBox
        Me.ts66 = New System.Windows.Forms.PictureBox
        Me.ts65 = New System.Windows.Forms.PictureBox
        Me.ts64 = New System.Windows.Forms.PictureBox
        Me.ts63 = New System.Windows.Forms.PictureBox
        Me.ts62 = New System.Windows.Forms.PictureBox
        Me.ts61 = New System.Windows.Forms.PictureBox
        Me.sel1 = New System.Windows.Forms.PictureBox
        Me.st = New System.Windows.Forms.Label
        Me.goukei = New System.Windows.Forms.Label
        Me.mankei = New System.Windows.Forms.Label
        Me.rou1 = New System.Windows.Forms.Label
        Me.rou2 = New System.Windows.Forms.Label
        Me.rou3 = New System.Windows.Forms.Label
        Me.rou4 = New System.Windows.Forms.Label
        Me.goukei2 = New System.Windows.Forms.Label
        Me.tna1 = New System.Windows.Forms.Label
        Me.tna2 = New System.Windows.Forms.Label
        Me.tna3 = New System.Windows.Forms.Label
        Me.setu = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.n1 = New System.Windows.Forms.Button
        Me.n2 = New System.Windows.Forms.Button
        Me.n3 = New System.Windows.Forms.Button
        Me.n4 = New System.Windows.Forms.Button
        Me.n5 = New System.Windows.Forms.Button
        Me.n6 = New System.Windows.Forms.Button
        Me.n7 = New System.Windows.Forms.Button
        Me.n8 = New System.Windows.Forms.Button
        Me.n9 = New System.Windows.Forms.Button
        Me.n10 = New System.Windows.Forms.Button
        Me.n11 = New System.Windows.Forms.Button
        Me.n12 = New System.Windows.Forms.Button
        Me.n13 = New System.Windows.Forms.Button
        Me.n14 = New System.Windows.Forms.Button
        Me.n15 = New System.Windows.Forms.Button
        Me.n16 = New System.Windows.Forms.Button
        Me.n17 = New System.Windows.Forms.Button
        Me.n18 = New System.Windows.Forms.Button
        Me.n19 = New System.Windows.Forms.Button
        Me.n20 = New System.Windows.Forms.Button
        Me.n21 = New System.Windows.Forms.Button
        Me.n22 = New System.Windows.Forms.Button
        Me.n23 = New System.Windows.Forms.Button
        Me.n24 = New System.Windows.Forms.Button
        Me.n25 = New System.Windows.Forms.Button
        Me.n26 = New System.Windows.Forms.Button
        Me.n27 = New System.Windows.Forms.Button
        Me.n28 = New System.Windows.Forms.Button
        Me.n29 = New System.Windows.Forms.Button
        Me.n30 = New System.Windows.Forms.Button
        Me.n31 = New System.Windows.Forms.Button
        Me.n32 = New System.Windows.Forms.Button
        Me.n33 = New System.Windows.Forms.Button
        Me.n34 = New System.Windows.Forms.Button
        Me.n35 = New System.Windows.Forms.Button
        Me.n36 = New System.Windows.Forms.Button
        Me.n37 = New System.Windows.Forms.Button
        Me.n38 = New System.Windows.Forms.Button
        Me.n39 = New System.Windows.Forms.Button
        Me.n40 = New System.Windows.Forms.Button
        Me.n41 = New System.Windows.Forms.Button
        Me.n42 = New System.Windows.Forms.Button
        Me.n43 = New System.Windows.Forms.Button
        Me.n44 = New System.Windows.Forms.Button
        Me.n45 = New System.Windows.Forms.Button
        Me.n46 = New System.Windows.Forms.Button
        Me.n47 = New System.Windows.Forms.Button
        Me.n48 = New System.Windows.Forms.Button
        Me.n49 = New System.Windows.Forms.Button
        Me.n50 = New System.Windows.Forms.Button
        Me.n51 = New System.Windows.Forms.Button
        Me.n52 = New System.Windows.Forms.Button
        Me.n53 = New System.Windows.Forms.Button
        Me.n54 = New System.Windows.Forms.Button
        Me.n55 = New System.Windows.Forms.Button
        Me.n56 = New System.Windows.Forms.Button
        Me.n57 = New System.Windows.Forms.Button
        Me.n58 = New System.Windows.Forms.Button
        Me.n59 = New System.Windows.Forms.Button
        Me.n60 = New System.Windows.Forms.Button
        Me.n61 = New System.Windows.Forms.Button
        Me.n62 = New System.Windows.Forms.Button
        Me.n63 = New System.Windows.Forms.Button
        Me.n64 = New System.Windows.Forms.Button
        Me.n65 = New System.Windows.Forms.Button
        Me.n66 = New System.Windows.Forms.Button
        Me.n67 = New System.Windows.Forms.Button
        Me.sto = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.erabu = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.tai = New System.Windows.Forms.Label
        Me.keka1 = New System.Windows.Forms.Label
        Me.keka2 = New System.Windows.Forms.Label
        Me.keka3 = New System.Windows.Forms.Label
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.suro1 = New System.Windows.Forms.Label
        Me.suro2 = New System.Windows.Forms.Label
        Me.suro3 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.ending1 = New System.Windows.Forms.Timer(Me.components)
        Me.endp1 = New System.Windows.Forms.PictureBox
        Me.endp2 = New System.Windows.Forms.PictureBox
        Me.endp3 = New System.Windows.Forms.PictureBox
        Me.ending2 = New System.Windows.Forms.Timer(Me.components)
        Me.ending3 = New System.Windows.Forms.Timer(Me.components)
        Me.tokei = New System.Windows.Forms.Label
        Me.a1 = New System.Windows.Forms.PictureBox
        Me.a2 = New System.Windows.Forms.PictureBox
        Me.a3 = New System.Windows.Forms.PictureBox
        Me.a4 = New System.Windows.Forms.PictureBox
        Me.a5 = New System.Windows.Forms.PictureBox
        Me.a6 = New System.Windows.Forms.PictureBox
        Me.a7 = New System.Windows.Forms.PictureBox
        Me.a8 = New System.Windows.Forms.PictureBox
        Me.a9 = New System.Windows.Forms.PictureBox
        Me.a10 = New System.Windows.Forms.PictureBox
        Me.a11 = New System.Windows.Forms.PictureBox
        Me.a12 = New System.Windows.Forms.PictureBox
        Me.a13 = New System.Windows.Forms.PictureBox
        Me.a14 = New System.Windows.Forms.PictureBox
        Me.a15 = New System.Windows.Forms.PictureBox
        Me.a16 = New System.Windows.Forms.PictureBox
        Me.a17 = New System.Windows.Forms.PictureBox
        Me.a18 = New System.Windows.Forms.PictureBox
        Me.a19 = New System.Windows.Forms.PictureBox
        Me.a20 = New System.Windows.Forms.PictureBox
        Me.a21 = New System.Windows.Forms.PictureBox
        Me.a22 = New System.Windows.Forms.PictureBox
        Me.k1 = New System.Windows.Forms.PictureBox
        Me.k2 = New System.Windows.Forms.PictureBox
        Me.k3 = New System.Windows.Forms.PictureBox
        Me.k4 = New System.Windows.Forms.PictureBox
        Me.k5 = New System.Windows.Forms.PictureBox
        Me.k7 = New System.Windows.Forms.PictureBox
        Me.k8 = New System.Windows.Forms.PictureBox
        Me.k9 = New System.Windows.Forms.PictureBox
        Me.k10 = New System.Windows.Forms.PictureBox
        Me.k11 = New System.Windows.Forms.PictureBox
        Me.k12 = New System.Windows.Forms.PictureBox
        Me.k13 = New System.Windows.Forms.PictureBox
        Me.k14 = New System.Windows.Forms.PictureBox
        Me.k15 = New System.Windows.Forms.PictureBox
        Me.k16 = New System.Windows.Forms.PictureBox
        Me.k17 = New System.Windows.Forms.PictureBox
        Me.k18 = New System.Windows.Forms.PictureBox
        Me.k19 = New System.Windows.Forms.PictureBox
        Me.k20 = New System.Windows.Forms.PictureBox
        Me.k21 = New System.Windows.Forms.PictureBox
        Me.k22 = New System.Windows.Forms.PictureBox
        Me.b1 = New System.Windows.Forms.PictureBox
        Me.b2 = New System.Windows.Forms.PictureBox
        Me.b3 = New System.Windows.Forms.PictureBox
        Me.b4 = New System.Windows.Forms.PictureBox
        Me.b5 = New System.Windows.Forms.PictureBox
        Me.b6 = New System.Windows.Forms.PictureBox
        Me.b7 = New System.Windows.Forms.PictureBox
        Me.b8 = New System.Windows.Forms.PictureBox
        Me.b9 = New System.Windows.Forms.PictureBox
        Me.b10 = New System.Windows.Forms.PictureBox
        Me.b11 = New System.Windows.Forms.PictureBox
        Me.b12 = New System.Windows.Forms.PictureBox
        Me.b13 = New System.Windows.Forms.PictureBox
        Me.b14 = New System.Windows.Forms.PictureBox
        Me.b15 = New System.Windows.Forms.PictureBox
        Me.b16 = New System.Windows.Forms.PictureBox
        Me.b17 = New System.Windows.Forms.PictureBox
        Me.b18 = New System.Windows.Forms.PictureBox
        Me.b19 = New System.Windows.Forms.PictureBox
        Me.b20 = New System.Windows.Forms.PictureBox
        Me.b21 = New System.Windows.Forms.PictureBox
        Me.b22 = New System.Windows.Forms.PictureBox
        Me.b23 = New System.Windows.Forms.PictureBox
        Me.k6 = New System.Windows.Forms.PictureBox
        Me.erabu2 = New System.Windows.Forms.Label
        Me.yonde = New System.Windows.Forms.Label
        CType(Me.ts1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ts61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.endp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.endp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.endp3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ts1
        '
        Me.ts1.BackColor = System.Drawing.Color.Yellow
        Me.ts1.BackgroundImage = My.Resources.Resources.rina_izuta
        Me.ts1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts1.Location = New System.Drawing.Point(12, 12)
        Me.ts1.Name = "ts1"
        Me.ts1.Size = New System.Drawing.Size(24, 24)
        Me.ts1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts1.TabIndex = 0
        Me.ts1.TabStop = False
        Me.ts1.Tag = "3"
        Me.ts1.Visible = False
        '
        'ts2
        '
        Me.ts2.BackColor = System.Drawing.Color.Yellow
        Me.ts2.BackgroundImage = My.Resources.Resources.anna_iriyama
        Me.ts2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts2.Location = New System.Drawing.Point(42, 12)
        Me.ts2.Name = "ts2"
        Me.ts2.Size = New System.Drawing.Size(24, 24)
        Me.ts2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts2.TabIndex = 1
        Me.ts2.TabStop = False
        Me.ts2.Tag = "3"
        Me.ts2.Visible = False
        '
        'ts3
        '
        Me.ts3.BackColor = System.Drawing.Color.Yellow
        Me.ts3.BackgroundImage = My.Resources.Resources.karen_iwata
        Me.ts3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts3.Location = New System.Drawing.Point(72, 12)
        Me.ts3.Name = "ts3"
        Me.ts3.Size = New System.Drawing.Size(24, 24)
        Me.ts3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts3.TabIndex = 2
        Me.ts3.TabStop = False
        Me.ts3.Tag = "3"
        Me.ts3.Visible = False
        '
        'ts4
        '
        Me.ts4.BackColor = System.Drawing.Color.Yellow
        Me.ts4.BackgroundImage = My.Resources.Resources.ryoka_oshima
        Me.ts4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts4.Location = New System.Drawing.Point(102, 12)
        Me.ts4.Name = "ts4"
        Me.ts4.Size = New System.Drawing.Size(24, 24)
        Me.ts4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts4.TabIndex = 3
        Me.ts4.TabStop = False
        Me.ts4.Tag = "3"
        Me.ts4.Visible = False
        '
        'ts5
        '
        Me.ts5.BackColor = System.Drawing.Color.Red
        Me.ts5.BackgroundImage = My.Resources.Resources.tomomi_kasai
        Me.ts5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts5.Location = New System.Drawing.Point(132, 12)
        Me.ts5.Name = "ts5"
        Me.ts5.Size = New System.Drawing.Size(24, 24)
        Me.ts5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts5.TabIndex = 4
        Me.ts5.TabStop = False
        Me.ts5.Tag = "1"
        Me.ts5.Visible = False
        '
        'ts6
        '
        Me.ts6.BackColor = System.Drawing.Color.Yellow
        Me.ts6.BackgroundImage = My.Resources.Resources.rina_kawaei
        Me.ts6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts6.Location = New System.Drawing.Point(162, 12)
        Me.ts6.Name = "ts6"
        Me.ts6.Size = New System.Drawing.Size(24, 24)
        Me.ts6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts6.TabIndex = 5
        Me.ts6.TabStop = False
        Me.ts6.Tag = "3"
        Me.ts6.Visible = False
        '
        'ts7
        '
        Me.ts7.BackColor = System.Drawing.Color.Blue
        Me.ts7.BackgroundImage = My.Resources.Resources.ayaka_kikuchi
        Me.ts7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts7.Location = New System.Drawing.Point(192, 12)
        Me.ts7.Name = "ts7"
        Me.ts7.Size = New System.Drawing.Size(24, 24)
        Me.ts7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts7.TabIndex = 6
        Me.ts7.TabStop = False
        Me.ts7.Tag = "2"
        Me.ts7.Visible = False
        '
        'ts8
        '
        Me.ts8.BackColor = System.Drawing.Color.Yellow
        Me.ts8.BackgroundImage = My.Resources.Resources.riho_kotani
        Me.ts8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts8.Location = New System.Drawing.Point(222, 12)
        Me.ts8.Name = "ts8"
        Me.ts8.Size = New System.Drawing.Size(24, 24)
        Me.ts8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts8.TabIndex = 7
        Me.ts8.TabStop = False
        Me.ts8.Tag = "3"
        Me.ts8.Visible = False
        '
        'ts9
        '
        Me.ts9.BackColor = System.Drawing.Color.Yellow
        Me.ts9.BackgroundImage = My.Resources.Resources.marina_kobayashi
        Me.ts9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts9.Location = New System.Drawing.Point(252, 12)
        Me.ts9.Name = "ts9"
        Me.ts9.Size = New System.Drawing.Size(24, 24)
        Me.ts9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts9.TabIndex = 8
        Me.ts9.TabStop = False
        Me.ts9.Tag = "3"
        Me.ts9.Visible = False
        '
        'ts10
        '
        Me.ts10.BackColor = System.Drawing.Color.Blue
        Me.ts10.BackgroundImage = My.Resources.Resources.sumire_sato
        Me.ts10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts10.Location = New System.Drawing.Point(282, 12)
        Me.ts10.Name = "ts10"
        Me.ts10.Size = New System.Drawing.Size(24, 24)
        Me.ts10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts10.TabIndex = 9
        Me.ts10.TabStop = False
        Me.ts10.Tag = "2"
        Me.ts10.Visible = False
        '
        'ts11
        '
        Me.ts11.BackColor = System.Drawing.Color.Yellow
        Me.ts11.BackgroundImage = My.Resources.Resources.natski_sato
        Me.ts11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts11.Location = New System.Drawing.Point(312, 12)
        Me.ts11.Name = "ts11"
        Me.ts11.Size = New System.Drawing.Size(24, 24)
        Me.ts11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts11.TabIndex = 10
        Me.ts11.TabStop = False
        Me.ts11.Tag = "3"
        Me.ts11.Visible = False
        '
        'ts12
        '
        Me.ts12.BackColor = System.Drawing.Color.Red
        Me.ts12.BackgroundImage = My.Resources.Resources.mariko_shinoda
        Me.ts12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts12.Location = New System.Drawing.Point(342, 12)
        Me.ts12.Name = "ts12"
        Me.ts12.Size = New System.Drawing.Size(24, 24)
        Me.ts12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts12.TabIndex = 11
        Me.ts12.TabStop = False
        Me.ts12.Tag = "1"
        Me.ts12.Visible = False
        '
        'ts13
        '
        Me.ts13.BackColor = System.Drawing.Color.Yellow
        Me.ts13.BackgroundImage = My.Resources.Resources.juri_takahashi
        Me.ts13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts13.Location = New System.Drawing.Point(372, 12)
        Me.ts13.Name = "ts13"
        Me.ts13.Size = New System.Drawing.Size(24, 24)
        Me.ts13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts13.TabIndex = 12
        Me.ts13.TabStop = False
        Me.ts13.Tag = "3"
        Me.ts13.Visible = False
        '
        'ts14
        '
        Me.ts14.BackColor = System.Drawing.Color.Red
        Me.ts14.BackgroundImage = My.Resources.Resources.minami_takahashi
        Me.ts14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts14.Location = New System.Drawing.Point(402, 12)
        Me.ts14.Name = "ts14"
        Me.ts14.Size = New System.Drawing.Size(24, 24)
        Me.ts14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts14.TabIndex = 13
        Me.ts14.TabStop = False
        Me.ts14.Tag = "1"
        Me.ts14.Visible = False
        '
        'ts15
        '
        Me.ts15.BackColor = System.Drawing.Color.Blue
        Me.ts15.BackgroundImage = My.Resources.Resources.yuuka_tano
        Me.ts15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts15.Location = New System.Drawing.Point(432, 12)
        Me.ts15.Name = "ts15"
        Me.ts15.Size = New System.Drawing.Size(24, 24)
        Me.ts15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts15.TabIndex = 14
        Me.ts15.TabStop = False
        Me.ts15.Tag = "2"
        Me.ts15.Visible = False
        '
        'ts16
        '
        Me.ts16.BackColor = System.Drawing.Color.Yellow
        Me.ts16.BackgroundImage = My.Resources.Resources.tomomi_nakatsuka
        Me.ts16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts16.Location = New System.Drawing.Point(462, 12)
        Me.ts16.Name = "ts16"
        Me.ts16.Size = New System.Drawing.Size(24, 24)
        Me.ts16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts16.TabIndex = 15
        Me.ts16.TabStop = False
        Me.ts16.Tag = "3"
        Me.ts16.Visible = False
        '
        'ts17
        '
        Me.ts17.BackColor = System.Drawing.Color.Yellow
        Me.ts17.BackgroundImage = My.Resources.Resources.shiori_nakamata
        Me.ts17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts17.Location = New System.Drawing.Point(492, 12)
        Me.ts17.Name = "ts17"
        Me.ts17.Size = New System.Drawing.Size(24, 24)
        Me.ts17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts17.TabIndex = 16
        Me.ts17.TabStop = False
        Me.ts17.Tag = "3"
        Me.ts17.Visible = False
        '
        'ts18
        '
        Me.ts18.BackColor = System.Drawing.Color.Blue
        Me.ts18.BackgroundImage = My.Resources.Resources.moeno_nito
        Me.ts18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts18.Location = New System.Drawing.Point(522, 12)
        Me.ts18.Name = "ts18"
        Me.ts18.Size = New System.Drawing.Size(24, 24)
        Me.ts18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts18.TabIndex = 17
        Me.ts18.TabStop = False
        Me.ts18.Tag = "2"
        Me.ts18.Visible = False
        '
        'ts19
        '
        Me.ts19.BackColor = System.Drawing.Color.Blue
        Me.ts19.BackgroundImage = My.Resources.Resources.sakiko_matsui
        Me.ts19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts19.Location = New System.Drawing.Point(550, 12)
        Me.ts19.Name = "ts19"
        Me.ts19.Size = New System.Drawing.Size(24, 24)
        Me.ts19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts19.TabIndex = 18
        Me.ts19.TabStop = False
        Me.ts19.Tag = "2"
        Me.ts19.Visible = False
        '
        'ts20
        '
        Me.ts20.BackColor = System.Drawing.Color.Yellow
        Me.ts20.BackgroundImage = My.Resources.Resources.ayaka_morikawa
        Me.ts20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts20.Location = New System.Drawing.Point(582, 12)
        Me.ts20.Name = "ts20"
        Me.ts20.Size = New System.Drawing.Size(24, 24)
        Me.ts20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts20.TabIndex = 19
        Me.ts20.TabStop = False
        Me.ts20.Tag = "3"
        Me.ts20.Visible = False
        '
        'ts21
        '
        Me.ts21.BackColor = System.Drawing.Color.Red
        Me.ts21.BackgroundImage = My.Resources.Resources.yui_yokoyama
        Me.ts21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts21.Location = New System.Drawing.Point(612, 12)
        Me.ts21.Name = "ts21"
        Me.ts21.Size = New System.Drawing.Size(24, 24)
        Me.ts21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts21.TabIndex = 20
        Me.ts21.TabStop = False
        Me.ts21.Tag = "1"
        Me.ts21.Visible = False
        '
        'ts22
        '
        Me.ts22.BackColor = System.Drawing.Color.Red
        Me.ts22.BackgroundImage = My.Resources.Resources.mayu_watanabe
        Me.ts22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts22.Location = New System.Drawing.Point(642, 12)
        Me.ts22.Name = "ts22"
        Me.ts22.Size = New System.Drawing.Size(24, 24)
        Me.ts22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts22.TabIndex = 21
        Me.ts22.TabStop = False
        Me.ts22.Tag = "1"
        Me.ts22.Visible = False
        '
        'ts23
        '
        Me.ts23.BackColor = System.Drawing.Color.Red
        Me.ts23.BackgroundImage = My.Resources.Resources.sayaka_akimoto
        Me.ts23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts23.Location = New System.Drawing.Point(672, 12)
        Me.ts23.Name = "ts23"
        Me.ts23.Size = New System.Drawing.Size(24, 24)
        Me.ts23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts23.TabIndex = 22
        Me.ts23.TabStop = False
        Me.ts23.Tag = "1"
        Me.ts23.Visible = False
        '
        'ts24
        '
        Me.ts24.BackColor = System.Drawing.Color.Yellow
        Me.ts24.BackgroundImage = My.Resources.Resources.maria_abe
        Me.ts24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts24.Location = New System.Drawing.Point(702, 12)
        Me.ts24.Name = "ts24"
        Me.ts24.Size = New System.Drawing.Size(24, 24)
        Me.ts24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts24.TabIndex = 23
        Me.ts24.TabStop = False
        Me.ts24.Tag = "3"
        Me.ts24.Visible = False
        '
        'ts25
        '
        Me.ts25.BackColor = System.Drawing.Color.Red
        Me.ts25.BackgroundImage = My.Resources.Resources.tomomi_itano
        Me.ts25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts25.Location = New System.Drawing.Point(732, 12)
        Me.ts25.Name = "ts25"
        Me.ts25.Size = New System.Drawing.Size(24, 24)
        Me.ts25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts25.TabIndex = 24
        Me.ts25.TabStop = False
        Me.ts25.Tag = "1"
        Me.ts25.Visible = False
        '
        'ts26
        '
        Me.ts26.BackColor = System.Drawing.Color.Yellow
        Me.ts26.BackgroundImage = My.Resources.Resources.mayumi_uchida
        Me.ts26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts26.Location = New System.Drawing.Point(762, 12)
        Me.ts26.Name = "ts26"
        Me.ts26.Size = New System.Drawing.Size(24, 24)
        Me.ts26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts26.TabIndex = 25
        Me.ts26.TabStop = False
        Me.ts26.Tag = "3"
        Me.ts26.Visible = False
        '
        'ts27
        '
        Me.ts27.BackColor = System.Drawing.Color.Red
        Me.ts27.BackgroundImage = My.Resources.Resources.yuko_oshima
        Me.ts27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts27.Location = New System.Drawing.Point(792, 12)
        Me.ts27.Name = "ts27"
        Me.ts27.Size = New System.Drawing.Size(24, 24)
        Me.ts27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts27.TabIndex = 26
        Me.ts27.TabStop = False
        Me.ts27.Tag = "1"
        Me.ts27.Visible = False
        '
        'ts28
        '
        Me.ts28.BackColor = System.Drawing.Color.Red
        Me.ts28.BackgroundImage = My.Resources.Resources.rie_kitahara
        Me.ts28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts28.Location = New System.Drawing.Point(822, 12)
        Me.ts28.Name = "ts28"
        Me.ts28.Size = New System.Drawing.Size(24, 24)
        Me.ts28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts28.TabIndex = 27
        Me.ts28.TabStop = False
        Me.ts28.Tag = "1"
        Me.ts28.Visible = False
        '
        'ts29
        '
        Me.ts29.BackColor = System.Drawing.Color.Red
        Me.ts29.BackgroundImage = My.Resources.Resources.asuka_kuramochi
        Me.ts29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts29.Location = New System.Drawing.Point(852, 12)
        Me.ts29.Name = "ts29"
        Me.ts29.Size = New System.Drawing.Size(24, 24)
        Me.ts29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts29.TabIndex = 28
        Me.ts29.TabStop = False
        Me.ts29.Tag = "1"
        Me.ts29.Visible = False
        '
        'ts30
        '
        Me.ts30.BackColor = System.Drawing.Color.Blue
        Me.ts30.BackgroundImage = My.Resources.Resources.kana_kobayashi
        Me.ts30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts30.Location = New System.Drawing.Point(882, 12)
        Me.ts30.Name = "ts30"
        Me.ts30.Size = New System.Drawing.Size(24, 24)
        Me.ts30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts30.TabIndex = 29
        Me.ts30.TabStop = False
        Me.ts30.Tag = "2"
        Me.ts30.Visible = False
        '
        'ts60
        '
        Me.ts60.BackColor = System.Drawing.Color.Yellow
        Me.ts60.BackgroundImage = My.Resources.Resources.miku_tanabe
        Me.ts60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts60.Location = New System.Drawing.Point(882, 31)
        Me.ts60.Name = "ts60"
        Me.ts60.Size = New System.Drawing.Size(24, 24)
        Me.ts60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts60.TabIndex = 59
        Me.ts60.TabStop = False
        Me.ts60.Tag = "3"
        Me.ts60.Visible = False
        '
        'ts59
        '
        Me.ts59.BackColor = System.Drawing.Color.Yellow
        Me.ts59.BackgroundImage = My.Resources.Resources.miyu_takeuchi
        Me.ts59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts59.Location = New System.Drawing.Point(852, 31)
        Me.ts59.Name = "ts59"
        Me.ts59.Size = New System.Drawing.Size(24, 24)
        Me.ts59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts59.TabIndex = 58
        Me.ts59.TabStop = False
        Me.ts59.Tag = "3"
        Me.ts59.Visible = False
        '
        'ts58
        '
        Me.ts58.BackColor = System.Drawing.Color.Red
        Me.ts58.BackgroundImage = My.Resources.Resources.haruka_shimazaki
        Me.ts58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts58.Location = New System.Drawing.Point(822, 31)
        Me.ts58.Name = "ts58"
        Me.ts58.Size = New System.Drawing.Size(24, 24)
        Me.ts58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts58.TabIndex = 57
        Me.ts58.TabStop = False
        Me.ts58.Tag = "1"
        Me.ts58.Visible = False
        '
        'ts57
        '
        Me.ts57.BackColor = System.Drawing.Color.Blue
        Me.ts57.BackgroundImage = My.Resources.Resources.mika_komori
        Me.ts57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts57.Location = New System.Drawing.Point(792, 31)
        Me.ts57.Name = "ts57"
        Me.ts57.Size = New System.Drawing.Size(24, 24)
        Me.ts57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts57.TabIndex = 56
        Me.ts57.TabStop = False
        Me.ts57.Tag = "2"
        Me.ts57.Visible = False
        '
        'ts56
        '
        Me.ts56.BackColor = System.Drawing.Color.Red
        Me.ts56.BackgroundImage = My.Resources.Resources.haruna_kojima
        Me.ts56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts56.Location = New System.Drawing.Point(762, 31)
        Me.ts56.Name = "ts56"
        Me.ts56.Size = New System.Drawing.Size(24, 24)
        Me.ts56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts56.TabIndex = 55
        Me.ts56.TabStop = False
        Me.ts56.Tag = "1"
        Me.ts56.Visible = False
        '
        'ts55
        '
        Me.ts55.BackColor = System.Drawing.Color.Yellow
        Me.ts55.BackgroundImage = My.Resources.Resources.natsuki_kojima
        Me.ts55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts55.Location = New System.Drawing.Point(732, 31)
        Me.ts55.Name = "ts55"
        Me.ts55.Size = New System.Drawing.Size(24, 24)
        Me.ts55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts55.TabIndex = 54
        Me.ts55.TabStop = False
        Me.ts55.Tag = "3"
        Me.ts55.Visible = False
        '
        'ts54
        '
        Me.ts54.BackColor = System.Drawing.Color.Yellow
        Me.ts54.BackgroundImage = My.Resources.Resources.rena_kato
        Me.ts54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts54.Location = New System.Drawing.Point(702, 31)
        Me.ts54.Name = "ts54"
        Me.ts54.Size = New System.Drawing.Size(24, 24)
        Me.ts54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts54.TabIndex = 53
        Me.ts54.TabStop = False
        Me.ts54.Tag = "3"
        Me.ts54.Visible = False
        '
        'ts53
        '
        Me.ts53.BackColor = System.Drawing.Color.Blue
        Me.ts53.BackgroundImage = My.Resources.Resources.haruka_katayama
        Me.ts53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts53.Location = New System.Drawing.Point(672, 31)
        Me.ts53.Name = "ts53"
        Me.ts53.Size = New System.Drawing.Size(24, 24)
        Me.ts53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts53.TabIndex = 52
        Me.ts53.TabStop = False
        Me.ts53.Tag = "2"
        Me.ts53.Visible = False
        '
        'ts52
        '
        Me.ts52.BackColor = System.Drawing.Color.Red
        Me.ts52.BackgroundImage = My.Resources.Resources.yuki_kashiwagi
        Me.ts52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts52.Location = New System.Drawing.Point(642, 31)
        Me.ts52.Name = "ts52"
        Me.ts52.Size = New System.Drawing.Size(24, 24)
        Me.ts52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts52.TabIndex = 51
        Me.ts52.TabStop = False
        Me.ts52.Tag = "1"
        Me.ts52.Visible = False
        '
        'ts51
        '
        Me.ts51.BackColor = System.Drawing.Color.Blue
        Me.ts51.BackgroundImage = My.Resources.Resources.shizuka_oya
        Me.ts51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts51.Location = New System.Drawing.Point(612, 31)
        Me.ts51.Name = "ts51"
        Me.ts51.Size = New System.Drawing.Size(24, 24)
        Me.ts51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts51.TabIndex = 50
        Me.ts51.TabStop = False
        Me.ts51.Tag = "2"
        Me.ts51.Visible = False
        '
        'ts50
        '
        Me.ts50.BackColor = System.Drawing.Color.Blue
        Me.ts50.BackgroundImage = My.Resources.Resources.mina_oba
        Me.ts50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts50.Location = New System.Drawing.Point(582, 31)
        Me.ts50.Name = "ts50"
        Me.ts50.Size = New System.Drawing.Size(24, 24)
        Me.ts50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts50.TabIndex = 49
        Me.ts50.TabStop = False
        Me.ts50.Tag = "2"
        Me.ts50.Visible = False
        '
        'ts49
        '
        Me.ts49.BackColor = System.Drawing.Color.Red
        Me.ts49.BackgroundImage = My.Resources.Resources.ayaka_umeda
        Me.ts49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts49.Location = New System.Drawing.Point(550, 31)
        Me.ts49.Name = "ts49"
        Me.ts49.Size = New System.Drawing.Size(24, 24)
        Me.ts49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts49.TabIndex = 48
        Me.ts49.TabStop = False
        Me.ts49.Tag = "1"
        Me.ts49.Visible = False
        '
        'ts48
        '
        Me.ts48.BackColor = System.Drawing.Color.Blue
        Me.ts48.BackgroundImage = My.Resources.Resources.misaki_iwasa
        Me.ts48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts48.Location = New System.Drawing.Point(522, 31)
        Me.ts48.Name = "ts48"
        Me.ts48.Size = New System.Drawing.Size(24, 24)
        Me.ts48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts48.TabIndex = 47
        Me.ts48.TabStop = False
        Me.ts48.Tag = "2"
        Me.ts48.Visible = False
        '
        'ts47
        '
        Me.ts47.BackColor = System.Drawing.Color.Blue
        Me.ts47.BackgroundImage = My.Resources.Resources.miori_ichikawa
        Me.ts47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts47.Location = New System.Drawing.Point(492, 31)
        Me.ts47.Name = "ts47"
        Me.ts47.Size = New System.Drawing.Size(24, 24)
        Me.ts47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts47.TabIndex = 46
        Me.ts47.TabStop = False
        Me.ts47.Tag = "2"
        Me.ts47.Visible = False
        '
        'ts46
        '
        Me.ts46.BackColor = System.Drawing.Color.Blue
        Me.ts46.BackgroundImage = My.Resources.Resources.haruka_ishida
        Me.ts46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts46.Location = New System.Drawing.Point(462, 31)
        Me.ts46.Name = "ts46"
        Me.ts46.Size = New System.Drawing.Size(24, 24)
        Me.ts46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts46.TabIndex = 45
        Me.ts46.TabStop = False
        Me.ts46.Tag = "2"
        Me.ts46.Visible = False
        '
        'ts45
        '
        Me.ts45.BackColor = System.Drawing.Color.Yellow
        Me.ts45.BackgroundImage = My.Resources.Resources.anna_ishida
        Me.ts45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts45.Location = New System.Drawing.Point(432, 31)
        Me.ts45.Name = "ts45"
        Me.ts45.Size = New System.Drawing.Size(24, 24)
        Me.ts45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts45.TabIndex = 44
        Me.ts45.TabStop = False
        Me.ts45.Tag = "3"
        Me.ts45.Visible = False
        '
        'ts44
        '
        Me.ts44.BackColor = System.Drawing.Color.Blue
        Me.ts44.BackgroundImage = My.Resources.Resources.tomu_mutou
        Me.ts44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts44.Location = New System.Drawing.Point(402, 31)
        Me.ts44.Name = "ts44"
        Me.ts44.Size = New System.Drawing.Size(24, 24)
        Me.ts44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts44.TabIndex = 43
        Me.ts44.TabStop = False
        Me.ts44.Tag = "2"
        Me.ts44.Visible = False
        '
        'ts43
        '
        Me.ts43.BackColor = System.Drawing.Color.Blue
        Me.ts43.BackgroundImage = My.Resources.Resources.miho_miyazaki
        Me.ts43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts43.Location = New System.Drawing.Point(372, 31)
        Me.ts43.Name = "ts43"
        Me.ts43.Size = New System.Drawing.Size(24, 24)
        Me.ts43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts43.TabIndex = 42
        Me.ts43.TabStop = False
        Me.ts43.Tag = "2"
        Me.ts43.Visible = False
        '
        'ts42
        '
        Me.ts42.BackColor = System.Drawing.Color.Yellow
        Me.ts42.BackgroundImage = My.Resources.Resources.natsumi_matsubara
        Me.ts42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts42.Location = New System.Drawing.Point(342, 31)
        Me.ts42.Name = "ts42"
        Me.ts42.Size = New System.Drawing.Size(24, 24)
        Me.ts42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts42.TabIndex = 41
        Me.ts42.TabStop = False
        Me.ts42.Tag = "3"
        Me.ts42.Visible = False
        '
        'ts41
        '
        Me.ts41.BackColor = System.Drawing.Color.Red
        Me.ts41.BackgroundImage = My.Resources.Resources.jurina_matsui
        Me.ts41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts41.Location = New System.Drawing.Point(312, 31)
        Me.ts41.Name = "ts41"
        Me.ts41.Size = New System.Drawing.Size(24, 24)
        Me.ts41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts41.TabIndex = 40
        Me.ts41.TabStop = False
        Me.ts41.Tag = "1"
        Me.ts41.Visible = False
        '
        'ts40
        '
        Me.ts40.BackColor = System.Drawing.Color.Red
        Me.ts40.BackgroundImage = My.Resources.Resources.yuka_masuda
        Me.ts40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts40.Location = New System.Drawing.Point(282, 31)
        Me.ts40.Name = "ts40"
        Me.ts40.Size = New System.Drawing.Size(24, 24)
        Me.ts40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts40.TabIndex = 39
        Me.ts40.TabStop = False
        Me.ts40.Tag = "1"
        Me.ts40.Visible = False
        '
        'ts39
        '
        Me.ts39.BackColor = System.Drawing.Color.Blue
        Me.ts39.BackgroundImage = My.Resources.Resources.ami_maeda
        Me.ts39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts39.Location = New System.Drawing.Point(252, 31)
        Me.ts39.Name = "ts39"
        Me.ts39.Size = New System.Drawing.Size(24, 24)
        Me.ts39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts39.TabIndex = 38
        Me.ts39.TabStop = False
        Me.ts39.Tag = "2"
        Me.ts39.Visible = False
        '
        'ts38
        '
        Me.ts38.BackColor = System.Drawing.Color.Yellow
        Me.ts38.BackgroundImage = My.Resources.Resources.nana_fujita
        Me.ts38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts38.Location = New System.Drawing.Point(222, 31)
        Me.ts38.Name = "ts38"
        Me.ts38.Size = New System.Drawing.Size(24, 24)
        Me.ts38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts38.TabIndex = 37
        Me.ts38.TabStop = False
        Me.ts38.Tag = "3"
        Me.ts38.Visible = False
        '
        'ts37
        '
        Me.ts37.BackColor = System.Drawing.Color.Blue
        Me.ts37.BackgroundImage = My.Resources.Resources.mariya_nagao
        Me.ts37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts37.Location = New System.Drawing.Point(192, 31)
        Me.ts37.Name = "ts37"
        Me.ts37.Size = New System.Drawing.Size(24, 24)
        Me.ts37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts37.TabIndex = 36
        Me.ts37.TabStop = False
        Me.ts37.Tag = "2"
        Me.ts37.Visible = False
        '
        'ts36
        '
        Me.ts36.BackColor = System.Drawing.Color.Blue
        Me.ts36.BackgroundImage = My.Resources.Resources.sayaka_nakaya
        Me.ts36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts36.Location = New System.Drawing.Point(162, 31)
        Me.ts36.Name = "ts36"
        Me.ts36.Size = New System.Drawing.Size(24, 24)
        Me.ts36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts36.TabIndex = 35
        Me.ts36.TabStop = False
        Me.ts36.Tag = "2"
        Me.ts36.Visible = False
        '
        'ts35
        '
        Me.ts35.BackColor = System.Drawing.Color.Red
        Me.ts35.BackgroundImage = My.Resources.Resources.chisato_nakata
        Me.ts35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts35.Location = New System.Drawing.Point(132, 31)
        Me.ts35.Name = "ts35"
        Me.ts35.Size = New System.Drawing.Size(24, 24)
        Me.ts35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts35.TabIndex = 34
        Me.ts35.TabStop = False
        Me.ts35.Tag = "1"
        Me.ts35.Visible = False
        '
        'ts34
        '
        Me.ts34.BackColor = System.Drawing.Color.Yellow
        Me.ts34.BackgroundImage = My.Resources.Resources.rina_chikano
        Me.ts34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts34.Location = New System.Drawing.Point(102, 31)
        Me.ts34.Name = "ts34"
        Me.ts34.Size = New System.Drawing.Size(24, 24)
        Me.ts34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts34.TabIndex = 33
        Me.ts34.TabStop = False
        Me.ts34.Tag = "3"
        Me.ts34.Visible = False
        '
        'ts33
        '
        Me.ts33.BackColor = System.Drawing.Color.Yellow
        Me.ts33.BackgroundImage = My.Resources.Resources.shihori_suzuki
        Me.ts33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts33.Location = New System.Drawing.Point(72, 31)
        Me.ts33.Name = "ts33"
        Me.ts33.Size = New System.Drawing.Size(24, 24)
        Me.ts33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts33.TabIndex = 32
        Me.ts33.TabStop = False
        Me.ts33.Tag = "3"
        Me.ts33.Visible = False
        '
        'ts32
        '
        Me.ts32.BackColor = System.Drawing.Color.Yellow
        Me.ts32.BackgroundImage = My.Resources.Resources.haruka_shimada
        Me.ts32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts32.Location = New System.Drawing.Point(42, 31)
        Me.ts32.Name = "ts32"
        Me.ts32.Size = New System.Drawing.Size(24, 24)
        Me.ts32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts32.TabIndex = 31
        Me.ts32.TabStop = False
        Me.ts32.Tag = "3"
        Me.ts32.Visible = False
        '
        'ts31
        '
        Me.ts31.BackColor = System.Drawing.Color.Blue
        Me.ts31.BackgroundImage = My.Resources.Resources.amina_sato
        Me.ts31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts31.Location = New System.Drawing.Point(12, 31)
        Me.ts31.Name = "ts31"
        Me.ts31.Size = New System.Drawing.Size(24, 24)
        Me.ts31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts31.TabIndex = 30
        Me.ts31.TabStop = False
        Me.ts31.Tag = "2"
        Me.ts31.Visible = False
        '
        'ts67
        '
        Me.ts67.BackColor = System.Drawing.Color.Red
        Me.ts67.BackgroundImage = My.Resources.Resources.miyuki_watanabe
        Me.ts67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts67.Location = New System.Drawing.Point(192, 51)
        Me.ts67.Name = "ts67"
        Me.ts67.Size = New System.Drawing.Size(24, 24)
        Me.ts67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts67.TabIndex = 66
        Me.ts67.TabStop = False
        Me.ts67.Tag = "1"
        Me.ts67.Visible = False
        '
        'ts66
        '
        Me.ts66.BackColor = System.Drawing.Color.Blue
        Me.ts66.BackgroundImage = My.Resources.Resources.suzuran_yamauchi
        Me.ts66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts66.Location = New System.Drawing.Point(162, 51)
        Me.ts66.Name = "ts66"
        Me.ts66.Size = New System.Drawing.Size(24, 24)
        Me.ts66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts66.TabIndex = 65
        Me.ts66.TabStop = False
        Me.ts66.Tag = "2"
        Me.ts66.Visible = False
        '
        'ts65
        '
        Me.ts65.BackColor = System.Drawing.Color.Red
        Me.ts65.BackgroundImage = My.Resources.Resources.minami_minegishi
        Me.ts65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts65.Location = New System.Drawing.Point(132, 51)
        Me.ts65.Name = "ts65"
        Me.ts65.Size = New System.Drawing.Size(24, 24)
        Me.ts65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts65.TabIndex = 64
        Me.ts65.TabStop = False
        Me.ts65.Tag = "1"
        Me.ts65.Visible = False
        '
        'ts64
        '
        Me.ts64.BackColor = System.Drawing.Color.Blue
        Me.ts64.BackgroundImage = My.Resources.Resources.reina_fujie
        Me.ts64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts64.Location = New System.Drawing.Point(102, 51)
        Me.ts64.Name = "ts64"
        Me.ts64.Size = New System.Drawing.Size(24, 24)
        Me.ts64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts64.TabIndex = 63
        Me.ts64.TabStop = False
        Me.ts64.Tag = "2"
        Me.ts64.Visible = False
        '
        'ts63
        '
        Me.ts63.BackColor = System.Drawing.Color.Yellow
        Me.ts63.BackgroundImage = My.Resources.Resources.misato_nonaka
        Me.ts63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts63.Location = New System.Drawing.Point(72, 51)
        Me.ts63.Name = "ts63"
        Me.ts63.Size = New System.Drawing.Size(24, 24)
        Me.ts63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts63.TabIndex = 62
        Me.ts63.TabStop = False
        Me.ts63.Tag = "3"
        Me.ts63.Visible = False
        '
        'ts62
        '
        Me.ts62.BackColor = System.Drawing.Color.Yellow
        Me.ts62.BackgroundImage = My.Resources.Resources.wakana_natori
        Me.ts62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts62.Location = New System.Drawing.Point(42, 51)
        Me.ts62.Name = "ts62"
        Me.ts62.Size = New System.Drawing.Size(24, 24)
        Me.ts62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts62.TabIndex = 61
        Me.ts62.TabStop = False
        Me.ts62.Tag = "3"
        Me.ts62.Visible = False
        '
        'ts61
        '
        Me.ts61.BackColor = System.Drawing.Color.Yellow
        Me.ts61.BackgroundImage = My.Resources.Resources.mariko_nakamura
        Me.ts61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ts61.Location = New System.Drawing.Point(12, 51)
        Me.ts61.Name = "ts61"
        Me.ts61.Size = New System.Drawing.Size(24, 24)
        Me.ts61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ts61.TabIndex = 60
        Me.ts61.TabStop = False
        Me.ts61.Tag = "3"
        Me.ts61.Visible = False
        '
        'sel1
        '
        Me.sel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.sel1.Location = New System.Drawing.Point(384, 78)
        Me.sel1.Name = "sel1"
        Me.sel1.Size = New System.Drawing.Size(150, 150)
        Me.sel1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.sel1.TabIndex = 67
        Me.sel1.TabStop = False
        '
        'st
        '
        Me.st.AutoSize = True
        Me.st.BackColor = System.Drawing.Color.Transparent
        Me.st.Cursor = System.Windows.Forms.Cursors.Hand
        Me.st.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.st.ForeColor = System.Drawing.Color.Red
        Me.st.Location = New System.Drawing.Point(540, 105)
        Me.st.Name = "st"
        Me.st.Size = New System.Drawing.Size(68, 27)
        Me.st.TabIndex = 136
        Me.st.Text = "Start"
        '
        'goukei
        '
        Me.goukei.AutoSize = True
        Me.goukei.BackColor = System.Drawing.Color.Transparent
        Me.goukei.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.goukei.ForeColor = System.Drawing.Color.Navy
        Me.goukei.Location = New System.Drawing.Point(703, 105)
        Me.goukei.Name = "goukei"
        Me.goukei.Size = New System.Drawing.Size(54, 16)
        Me.goukei.TabIndex = 160
        Me.goukei.Text = "得　点"
        '
        'mankei
        '
        Me.mankei.AutoSize = True
        Me.mankei.BackColor = System.Drawing.Color.Transparent
        Me.mankei.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mankei.ForeColor = System.Drawing.Color.Navy
        Me.mankei.Location = New System.Drawing.Point(784, 127)
        Me.mankei.Name = "mankei"
        Me.mankei.Size = New System.Drawing.Size(42, 19)
        Me.mankei.TabIndex = 162
        Me.mankei.Text = "100"
        Me.mankei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rou1
        '
        Me.rou1.AutoSize = True
        Me.rou1.BackColor = System.Drawing.Color.Transparent
        Me.rou1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rou1.ForeColor = System.Drawing.Color.Navy
        Me.rou1.Location = New System.Drawing.Point(407, 31)
        Me.rou1.Name = "rou1"
        Me.rou1.Size = New System.Drawing.Size(65, 19)
        Me.rou1.TabIndex = 164
        Me.rou1.Text = "Round"
        Me.rou1.Visible = False
        '
        'rou2
        '
        Me.rou2.AutoSize = True
        Me.rou2.BackColor = System.Drawing.Color.Transparent
        Me.rou2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rou2.ForeColor = System.Drawing.Color.Navy
        Me.rou2.Location = New System.Drawing.Point(494, 31)
        Me.rou2.Name = "rou2"
        Me.rou2.Size = New System.Drawing.Size(17, 16)
        Me.rou2.TabIndex = 165
        Me.rou2.Visible = False
        '
        'rou3
        '
        Me.rou3.AutoSize = True
        Me.rou3.BackColor = System.Drawing.Color.Transparent
        Me.rou3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rou3.ForeColor = System.Drawing.Color.Navy
        Me.rou3.Location = New System.Drawing.Point(389, 58)
        Me.rou3.Name = "rou3"
        Me.rou3.Size = New System.Drawing.Size(129, 16)
        Me.rou3.TabIndex = 166
        Me.rou3.Text = "正解得点(レベル)"
        Me.rou3.Visible = False
        '
        'rou4
        '
        Me.rou4.AutoSize = True
        Me.rou4.BackColor = System.Drawing.Color.Transparent
        Me.rou4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rou4.ForeColor = System.Drawing.Color.Crimson
        Me.rou4.Location = New System.Drawing.Point(518, 58)
        Me.rou4.Name = "rou4"
        Me.rou4.Size = New System.Drawing.Size(31, 19)
        Me.rou4.TabIndex = 167
        Me.rou4.Text = "10"
        Me.rou4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rou4.Visible = False
        '
        'goukei2
        '
        Me.goukei2.AutoSize = True
        Me.goukei2.BackColor = System.Drawing.Color.Transparent
        Me.goukei2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.goukei2.ForeColor = System.Drawing.Color.Navy
        Me.goukei2.Location = New System.Drawing.Point(779, 105)
        Me.goukei2.Name = "goukei2"
        Me.goukei2.Size = New System.Drawing.Size(54, 16)
        Me.goukei2.TabIndex = 168
        Me.goukei2.Text = "満　点"
        '
        'tna1
        '
        Me.tna1.AutoSize = True
        Me.tna1.BackColor = System.Drawing.Color.Transparent
        Me.tna1.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tna1.ForeColor = System.Drawing.Color.Navy
        Me.tna1.Location = New System.Drawing.Point(27, 325)
        Me.tna1.Name = "tna1"
        Me.tna1.Size = New System.Drawing.Size(174, 27)
        Me.tna1.TabIndex = 169
        Me.tna1.Text = "                A"
        '
        'tna2
        '
        Me.tna2.AutoSize = True
        Me.tna2.BackColor = System.Drawing.Color.Transparent
        Me.tna2.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tna2.ForeColor = System.Drawing.Color.Navy
        Me.tna2.Location = New System.Drawing.Point(337, 325)
        Me.tna2.Name = "tna2"
        Me.tna2.Size = New System.Drawing.Size(146, 27)
        Me.tna2.TabIndex = 170
        Me.tna2.Text = "             K"
        '
        'tna3
        '
        Me.tna3.AutoSize = True
        Me.tna3.BackColor = System.Drawing.Color.Transparent
        Me.tna3.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tna3.ForeColor = System.Drawing.Color.Navy
        Me.tna3.Location = New System.Drawing.Point(612, 325)
        Me.tna3.Name = "tna3"
        Me.tna3.Size = New System.Drawing.Size(147, 27)
        Me.tna3.TabIndex = 171
        Me.tna3.Text = "             B"
        '
        'setu
        '
        Me.setu.AutoSize = True
        Me.setu.BackColor = System.Drawing.Color.Transparent
        Me.setu.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.setu.ForeColor = System.Drawing.Color.Navy
        Me.setu.Location = New System.Drawing.Point(12, 78)
        Me.setu.Name = "setu"
        Me.setu.Size = New System.Drawing.Size(330, 96)
        Me.setu.TabIndex = 172
        Me.setu.Text = """Start""で回転""Stop""で停止 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全５ラウンド" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スローチャンスは２回" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "成績100点で★All-stars show★"
        Me.setu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(27, 199)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(48, 19)
        Me.TextBox1.TabIndex = 173
        Me.TextBox1.Visible = False
        '
        'n1
        '
        Me.n1.BackColor = System.Drawing.Color.Cyan
        Me.n1.Enabled = False
        Me.n1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n1.Location = New System.Drawing.Point(52, 370)
        Me.n1.Name = "n1"
        Me.n1.Size = New System.Drawing.Size(86, 25)
        Me.n1.TabIndex = 174
        Me.n1.Tag = ""
        Me.n1.Text = "伊豆田莉奈"
        Me.n1.UseVisualStyleBackColor = False
        '
        'n2
        '
        Me.n2.BackColor = System.Drawing.Color.Cyan
        Me.n2.Enabled = False
        Me.n2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n2.Location = New System.Drawing.Point(52, 395)
        Me.n2.Name = "n2"
        Me.n2.Size = New System.Drawing.Size(86, 25)
        Me.n2.TabIndex = 175
        Me.n2.Tag = ""
        Me.n2.Text = "入山杏奈"
        Me.n2.UseVisualStyleBackColor = False
        '
        'n3
        '
        Me.n3.BackColor = System.Drawing.Color.Cyan
        Me.n3.Enabled = False
        Me.n3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n3.Location = New System.Drawing.Point(52, 420)
        Me.n3.Name = "n3"
        Me.n3.Size = New System.Drawing.Size(86, 25)
        Me.n3.TabIndex = 176
        Me.n3.Tag = ""
        Me.n3.Text = "岩田華怜"
        Me.n3.UseVisualStyleBackColor = False
        '
        'n4
        '
        Me.n4.BackColor = System.Drawing.Color.Cyan
        Me.n4.Enabled = False
        Me.n4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n4.Location = New System.Drawing.Point(52, 445)
        Me.n4.Name = "n4"
        Me.n4.Size = New System.Drawing.Size(86, 25)
        Me.n4.TabIndex = 177
        Me.n4.Tag = ""
        Me.n4.Text = "大島涼花"
        Me.n4.UseVisualStyleBackColor = False
        '
        'n5
        '
        Me.n5.BackColor = System.Drawing.Color.Cyan
        Me.n5.Enabled = False
        Me.n5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n5.Location = New System.Drawing.Point(52, 470)
        Me.n5.Name = "n5"
        Me.n5.Size = New System.Drawing.Size(86, 25)
        Me.n5.TabIndex = 178
        Me.n5.Tag = ""
        Me.n5.Text = "河西智美"
        Me.n5.UseVisualStyleBackColor = False
        '
        'n6
        '
        Me.n6.BackColor = System.Drawing.Color.Cyan
        Me.n6.Enabled = False
        Me.n6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n6.Location = New System.Drawing.Point(52, 495)
        Me.n6.Name = "n6"
        Me.n6.Size = New System.Drawing.Size(86, 25)
        Me.n6.TabIndex = 179
        Me.n6.Tag = ""
        Me.n6.Text = "川栄李奈"
        Me.n6.UseVisualStyleBackColor = False
        '
        'n7
        '
        Me.n7.BackColor = System.Drawing.Color.Cyan
        Me.n7.Enabled = False
        Me.n7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n7.Location = New System.Drawing.Point(52, 520)
        Me.n7.Name = "n7"
        Me.n7.Size = New System.Drawing.Size(86, 25)
        Me.n7.TabIndex = 180
        Me.n7.Tag = ""
        Me.n7.Text = "菊地あやか"
        Me.n7.UseVisualStyleBackColor = False
        '
        'n8
        '
        Me.n8.BackColor = System.Drawing.Color.Cyan
        Me.n8.Enabled = False
        Me.n8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n8.Location = New System.Drawing.Point(52, 545)
        Me.n8.Name = "n8"
        Me.n8.Size = New System.Drawing.Size(86, 25)
        Me.n8.TabIndex = 181
        Me.n8.Tag = ""
        Me.n8.Text = "小谷里歩"
        Me.n8.UseVisualStyleBackColor = False
        '
        'n9
        '
        Me.n9.BackColor = System.Drawing.Color.Cyan
        Me.n9.Enabled = False
        Me.n9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n9.Location = New System.Drawing.Point(138, 370)
        Me.n9.Name = "n9"
        Me.n9.Size = New System.Drawing.Size(86, 25)
        Me.n9.TabIndex = 182
        Me.n9.Tag = ""
        Me.n9.Text = "小林茉里奈"
        Me.n9.UseVisualStyleBackColor = False
        '
        'n10
        '
        Me.n10.BackColor = System.Drawing.Color.Cyan
        Me.n10.Enabled = False
        Me.n10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n10.Location = New System.Drawing.Point(138, 395)
        Me.n10.Name = "n10"
        Me.n10.Size = New System.Drawing.Size(86, 25)
        Me.n10.TabIndex = 183
        Me.n10.Tag = ""
        Me.n10.Text = "佐藤すみれ"
        Me.n10.UseVisualStyleBackColor = False
        '
        'n11
        '
        Me.n11.BackColor = System.Drawing.Color.Cyan
        Me.n11.Enabled = False
        Me.n11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n11.Location = New System.Drawing.Point(138, 420)
        Me.n11.Name = "n11"
        Me.n11.Size = New System.Drawing.Size(86, 25)
        Me.n11.TabIndex = 184
        Me.n11.Tag = ""
        Me.n11.Text = "佐藤夏希"
        Me.n11.UseVisualStyleBackColor = False
        '
        'n12
        '
        Me.n12.BackColor = System.Drawing.Color.Cyan
        Me.n12.Enabled = False
        Me.n12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n12.Location = New System.Drawing.Point(138, 445)
        Me.n12.Name = "n12"
        Me.n12.Size = New System.Drawing.Size(86, 25)
        Me.n12.TabIndex = 185
        Me.n12.Tag = ""
        Me.n12.Text = "篠田麻里子"
        Me.n12.UseVisualStyleBackColor = False
        '
        'n13
        '
        Me.n13.BackColor = System.Drawing.Color.Cyan
        Me.n13.Enabled = False
        Me.n13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n13.Location = New System.Drawing.Point(138, 470)
        Me.n13.Name = "n13"
        Me.n13.Size = New System.Drawing.Size(86, 25)
        Me.n13.TabIndex = 186
        Me.n13.Tag = ""
        Me.n13.Text = "高橋朱里"
        Me.n13.UseVisualStyleBackColor = False
        '
        'n14
        '
        Me.n14.BackColor = System.Drawing.Color.Cyan
        Me.n14.Enabled = False
        Me.n14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n14.Location = New System.Drawing.Point(138, 495)
        Me.n14.Name = "n14"
        Me.n14.Size = New System.Drawing.Size(86, 25)
        Me.n14.TabIndex = 187
        Me.n14.Tag = ""
        Me.n14.Text = "高橋みなみ"
        Me.n14.UseVisualStyleBackColor = False
        '
        'n15
        '
        Me.n15.BackColor = System.Drawing.Color.Cyan
        Me.n15.Enabled = False
        Me.n15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n15.Location = New System.Drawing.Point(138, 520)
        Me.n15.Name = "n15"
        Me.n15.Size = New System.Drawing.Size(86, 25)
        Me.n15.TabIndex = 188
        Me.n15.Tag = ""
        Me.n15.Text = "田野優花"
        Me.n15.UseVisualStyleBackColor = False
        '
        'n16
        '
        Me.n16.BackColor = System.Drawing.Color.Cyan
        Me.n16.Enabled = False
        Me.n16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n16.Location = New System.Drawing.Point(138, 545)
        Me.n16.Name = "n16"
        Me.n16.Size = New System.Drawing.Size(86, 25)
        Me.n16.TabIndex = 189
        Me.n16.Tag = ""
        Me.n16.Text = "中塚智実"
        Me.n16.UseVisualStyleBackColor = False
        '
        'n17
        '
        Me.n17.BackColor = System.Drawing.Color.Cyan
        Me.n17.Enabled = False
        Me.n17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n17.Location = New System.Drawing.Point(225, 370)
        Me.n17.Name = "n17"
        Me.n17.Size = New System.Drawing.Size(86, 25)
        Me.n17.TabIndex = 190
        Me.n17.Tag = ""
        Me.n17.Text = "仲俣汐里"
        Me.n17.UseVisualStyleBackColor = False
        '
        'n18
        '
        Me.n18.BackColor = System.Drawing.Color.Cyan
        Me.n18.Enabled = False
        Me.n18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n18.Location = New System.Drawing.Point(225, 395)
        Me.n18.Name = "n18"
        Me.n18.Size = New System.Drawing.Size(86, 25)
        Me.n18.TabIndex = 191
        Me.n18.Tag = ""
        Me.n18.Text = "仁藤萌乃"
        Me.n18.UseVisualStyleBackColor = False
        '
        'n19
        '
        Me.n19.BackColor = System.Drawing.Color.Cyan
        Me.n19.Enabled = False
        Me.n19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n19.Location = New System.Drawing.Point(225, 420)
        Me.n19.Name = "n19"
        Me.n19.Size = New System.Drawing.Size(86, 25)
        Me.n19.TabIndex = 192
        Me.n19.Tag = ""
        Me.n19.Text = "松井咲子"
        Me.n19.UseVisualStyleBackColor = False
        '
        'n20
        '
        Me.n20.BackColor = System.Drawing.Color.Cyan
        Me.n20.Enabled = False
        Me.n20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n20.Location = New System.Drawing.Point(225, 445)
        Me.n20.Name = "n20"
        Me.n20.Size = New System.Drawing.Size(86, 25)
        Me.n20.TabIndex = 193
        Me.n20.Tag = ""
        Me.n20.Text = "森川彩香"
        Me.n20.UseVisualStyleBackColor = False
        '
        'n21
        '
        Me.n21.BackColor = System.Drawing.Color.Cyan
        Me.n21.Enabled = False
        Me.n21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n21.Location = New System.Drawing.Point(225, 470)
        Me.n21.Name = "n21"
        Me.n21.Size = New System.Drawing.Size(86, 25)
        Me.n21.TabIndex = 194
        Me.n21.Tag = ""
        Me.n21.Text = "横山由依"
        Me.n21.UseVisualStyleBackColor = False
        '
        'n22
        '
        Me.n22.BackColor = System.Drawing.Color.Cyan
        Me.n22.Enabled = False
        Me.n22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n22.Location = New System.Drawing.Point(225, 495)
        Me.n22.Name = "n22"
        Me.n22.Size = New System.Drawing.Size(86, 25)
        Me.n22.TabIndex = 195
        Me.n22.Tag = ""
        Me.n22.Text = "渡辺麻友"
        Me.n22.UseVisualStyleBackColor = False
        '
        'n23
        '
        Me.n23.BackColor = System.Drawing.Color.Lime
        Me.n23.Enabled = False
        Me.n23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n23.Location = New System.Drawing.Point(332, 370)
        Me.n23.Name = "n23"
        Me.n23.Size = New System.Drawing.Size(86, 25)
        Me.n23.TabIndex = 196
        Me.n23.Tag = ""
        Me.n23.Text = "秋元才加"
        Me.n23.UseVisualStyleBackColor = False
        '
        'n24
        '
        Me.n24.BackColor = System.Drawing.Color.Lime
        Me.n24.Enabled = False
        Me.n24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n24.Location = New System.Drawing.Point(332, 395)
        Me.n24.Name = "n24"
        Me.n24.Size = New System.Drawing.Size(86, 25)
        Me.n24.TabIndex = 197
        Me.n24.Tag = ""
        Me.n24.Text = "阿部マリア"
        Me.n24.UseVisualStyleBackColor = False
        '
        'n25
        '
        Me.n25.BackColor = System.Drawing.Color.Lime
        Me.n25.Enabled = False
        Me.n25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n25.Location = New System.Drawing.Point(332, 420)
        Me.n25.Name = "n25"
        Me.n25.Size = New System.Drawing.Size(86, 25)
        Me.n25.TabIndex = 198
        Me.n25.Tag = ""
        Me.n25.Text = "板野友美"
        Me.n25.UseVisualStyleBackColor = False
        '
        'n26
        '
        Me.n26.BackColor = System.Drawing.Color.Lime
        Me.n26.Enabled = False
        Me.n26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n26.Location = New System.Drawing.Point(332, 445)
        Me.n26.Name = "n26"
        Me.n26.Size = New System.Drawing.Size(86, 25)
        Me.n26.TabIndex = 199
        Me.n26.Tag = ""
        Me.n26.Text = "内田眞由美"
        Me.n26.UseVisualStyleBackColor = False
        '
        'n27
        '
        Me.n27.BackColor = System.Drawing.Color.Lime
        Me.n27.Enabled = False
        Me.n27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n27.Location = New System.Drawing.Point(332, 470)
        Me.n27.Name = "n27"
        Me.n27.Size = New System.Drawing.Size(86, 25)
        Me.n27.TabIndex = 200
        Me.n27.Tag = ""
        Me.n27.Text = "大島優子"
        Me.n27.UseVisualStyleBackColor = False
        '
        'n28
        '
        Me.n28.BackColor = System.Drawing.Color.Lime
        Me.n28.Enabled = False
        Me.n28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n28.Location = New System.Drawing.Point(332, 495)
        Me.n28.Name = "n28"
        Me.n28.Size = New System.Drawing.Size(86, 25)
        Me.n28.TabIndex = 201
        Me.n28.Tag = ""
        Me.n28.Text = "北原里英"
        Me.n28.UseVisualStyleBackColor = False
        '
        'n29
        '
        Me.n29.BackColor = System.Drawing.Color.Lime
        Me.n29.Enabled = False
        Me.n29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n29.Location = New System.Drawing.Point(332, 520)
        Me.n29.Name = "n29"
        Me.n29.Size = New System.Drawing.Size(86, 25)
        Me.n29.TabIndex = 202
        Me.n29.Tag = ""
        Me.n29.Text = "倉持明日香"
        Me.n29.UseVisualStyleBackColor = False
        '
        'n30
        '
        Me.n30.BackColor = System.Drawing.Color.Lime
        Me.n30.Enabled = False
        Me.n30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n30.Location = New System.Drawing.Point(332, 545)
        Me.n30.Name = "n30"
        Me.n30.Size = New System.Drawing.Size(86, 25)
        Me.n30.TabIndex = 203
        Me.n30.Tag = ""
        Me.n30.Text = "小林香菜"
        Me.n30.UseVisualStyleBackColor = False
        '
        'n31
        '
        Me.n31.BackColor = System.Drawing.Color.Lime
        Me.n31.Enabled = False
        Me.n31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n31.Location = New System.Drawing.Point(420, 370)
        Me.n31.Name = "n31"
        Me.n31.Size = New System.Drawing.Size(86, 25)
        Me.n31.TabIndex = 204
        Me.n31.Tag = ""
        Me.n31.Text = "佐藤亜美菜"
        Me.n31.UseVisualStyleBackColor = False
        '
        'n32
        '
        Me.n32.BackColor = System.Drawing.Color.Lime
        Me.n32.Enabled = False
        Me.n32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n32.Location = New System.Drawing.Point(420, 395)
        Me.n32.Name = "n32"
        Me.n32.Size = New System.Drawing.Size(86, 25)
        Me.n32.TabIndex = 205
        Me.n32.Tag = ""
        Me.n32.Text = "島田晴香"
        Me.n32.UseVisualStyleBackColor = False
        '
        'n33
        '
        Me.n33.BackColor = System.Drawing.Color.Lime
        Me.n33.Enabled = False
        Me.n33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n33.Location = New System.Drawing.Point(420, 420)
        Me.n33.Name = "n33"
        Me.n33.Size = New System.Drawing.Size(86, 25)
        Me.n33.TabIndex = 206
        Me.n33.Tag = ""
        Me.n33.Text = "鈴木紫帆里"
        Me.n33.UseVisualStyleBackColor = False
        '
        'n34
        '
        Me.n34.BackColor = System.Drawing.Color.Lime
        Me.n34.Enabled = False
        Me.n34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n34.Location = New System.Drawing.Point(420, 445)
        Me.n34.Name = "n34"
        Me.n34.Size = New System.Drawing.Size(86, 25)
        Me.n34.TabIndex = 207
        Me.n34.Tag = ""
        Me.n34.Text = "近野莉菜"
        Me.n34.UseVisualStyleBackColor = False
        '
        'n35
        '
        Me.n35.BackColor = System.Drawing.Color.Lime
        Me.n35.Enabled = False
        Me.n35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n35.Location = New System.Drawing.Point(420, 470)
        Me.n35.Name = "n35"
        Me.n35.Size = New System.Drawing.Size(86, 25)
        Me.n35.TabIndex = 208
        Me.n35.Tag = ""
        Me.n35.Text = "田中ちさと"
        Me.n35.UseVisualStyleBackColor = False
        '
        'n36
        '
        Me.n36.BackColor = System.Drawing.Color.Lime
        Me.n36.Enabled = False
        Me.n36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n36.Location = New System.Drawing.Point(420, 495)
        Me.n36.Name = "n36"
        Me.n36.Size = New System.Drawing.Size(86, 25)
        Me.n36.TabIndex = 209
        Me.n36.Tag = ""
        Me.n36.Text = "仲谷明香"
        Me.n36.UseVisualStyleBackColor = False
        '
        'n37
        '
        Me.n37.BackColor = System.Drawing.Color.Lime
        Me.n37.Enabled = False
        Me.n37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n37.Location = New System.Drawing.Point(420, 520)
        Me.n37.Name = "n37"
        Me.n37.Size = New System.Drawing.Size(86, 25)
        Me.n37.TabIndex = 210
        Me.n37.Tag = ""
        Me.n37.Text = "永尾まりや"
        Me.n37.UseVisualStyleBackColor = False
        '
        'n38
        '
        Me.n38.BackColor = System.Drawing.Color.Lime
        Me.n38.Enabled = False
        Me.n38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n38.Location = New System.Drawing.Point(420, 545)
        Me.n38.Name = "n38"
        Me.n38.Size = New System.Drawing.Size(86, 25)
        Me.n38.TabIndex = 211
        Me.n38.Tag = ""
        Me.n38.Text = "藤田奈那"
        Me.n38.UseVisualStyleBackColor = False
        '
        'n39
        '
        Me.n39.BackColor = System.Drawing.Color.Lime
        Me.n39.Enabled = False
        Me.n39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n39.Location = New System.Drawing.Point(508, 370)
        Me.n39.Name = "n39"
        Me.n39.Size = New System.Drawing.Size(86, 25)
        Me.n39.TabIndex = 212
        Me.n39.Tag = ""
        Me.n39.Text = "前田亜美"
        Me.n39.UseVisualStyleBackColor = False
        '
        'n40
        '
        Me.n40.BackColor = System.Drawing.Color.Lime
        Me.n40.Enabled = False
        Me.n40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n40.Location = New System.Drawing.Point(508, 395)
        Me.n40.Name = "n40"
        Me.n40.Size = New System.Drawing.Size(86, 25)
        Me.n40.TabIndex = 213
        Me.n40.Tag = ""
        Me.n40.Text = "増田有華"
        Me.n40.UseVisualStyleBackColor = False
        '
        'n41
        '
        Me.n41.BackColor = System.Drawing.Color.Lime
        Me.n41.Enabled = False
        Me.n41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n41.Location = New System.Drawing.Point(508, 420)
        Me.n41.Name = "n41"
        Me.n41.Size = New System.Drawing.Size(86, 25)
        Me.n41.TabIndex = 214
        Me.n41.Tag = ""
        Me.n41.Text = "松井珠理奈"
        Me.n41.UseVisualStyleBackColor = False
        '
        'n42
        '
        Me.n42.BackColor = System.Drawing.Color.Lime
        Me.n42.Enabled = False
        Me.n42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n42.Location = New System.Drawing.Point(508, 445)
        Me.n42.Name = "n42"
        Me.n42.Size = New System.Drawing.Size(86, 25)
        Me.n42.TabIndex = 215
        Me.n42.Tag = ""
        Me.n42.Text = "松原夏海"
        Me.n42.UseVisualStyleBackColor = False
        '
        'n43
        '
        Me.n43.BackColor = System.Drawing.Color.Lime
        Me.n43.Enabled = False
        Me.n43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n43.Location = New System.Drawing.Point(508, 470)
        Me.n43.Name = "n43"
        Me.n43.Size = New System.Drawing.Size(86, 25)
        Me.n43.TabIndex = 216
        Me.n43.Tag = ""
        Me.n43.Text = "宮崎美穂"
        Me.n43.UseVisualStyleBackColor = False
        '
        'n44
        '
        Me.n44.BackColor = System.Drawing.Color.Lime
        Me.n44.Enabled = False
        Me.n44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n44.Location = New System.Drawing.Point(508, 495)
        Me.n44.Name = "n44"
        Me.n44.Size = New System.Drawing.Size(86, 25)
        Me.n44.TabIndex = 217
        Me.n44.Tag = ""
        Me.n44.Text = "武藤十夢"
        Me.n44.UseVisualStyleBackColor = False
        '
        'n45
        '
        Me.n45.BackColor = System.Drawing.Color.Fuchsia
        Me.n45.Enabled = False
        Me.n45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n45.Location = New System.Drawing.Point(612, 370)
        Me.n45.Name = "n45"
        Me.n45.Size = New System.Drawing.Size(86, 25)
        Me.n45.TabIndex = 218
        Me.n45.Tag = ""
        Me.n45.Text = "石田安奈"
        Me.n45.UseVisualStyleBackColor = False
        '
        'n46
        '
        Me.n46.BackColor = System.Drawing.Color.Fuchsia
        Me.n46.Enabled = False
        Me.n46.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n46.Location = New System.Drawing.Point(612, 395)
        Me.n46.Name = "n46"
        Me.n46.Size = New System.Drawing.Size(86, 25)
        Me.n46.TabIndex = 219
        Me.n46.Tag = ""
        Me.n46.Text = "石田晴香"
        Me.n46.UseVisualStyleBackColor = False
        '
        'n47
        '
        Me.n47.BackColor = System.Drawing.Color.Fuchsia
        Me.n47.Enabled = False
        Me.n47.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n47.Location = New System.Drawing.Point(612, 420)
        Me.n47.Name = "n47"
        Me.n47.Size = New System.Drawing.Size(86, 25)
        Me.n47.TabIndex = 220
        Me.n47.Tag = ""
        Me.n47.Text = "市川美織"
        Me.n47.UseVisualStyleBackColor = False
        '
        'n48
        '
        Me.n48.BackColor = System.Drawing.Color.Fuchsia
        Me.n48.Enabled = False
        Me.n48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n48.Location = New System.Drawing.Point(612, 445)
        Me.n48.Name = "n48"
        Me.n48.Size = New System.Drawing.Size(86, 25)
        Me.n48.TabIndex = 221
        Me.n48.Tag = ""
        Me.n48.Text = "岩佐美咲"
        Me.n48.UseVisualStyleBackColor = False
        '
        'n49
        '
        Me.n49.BackColor = System.Drawing.Color.Fuchsia
        Me.n49.Enabled = False
        Me.n49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n49.Location = New System.Drawing.Point(612, 470)
        Me.n49.Name = "n49"
        Me.n49.Size = New System.Drawing.Size(86, 25)
        Me.n49.TabIndex = 222
        Me.n49.Tag = ""
        Me.n49.Text = "梅田彩佳"
        Me.n49.UseVisualStyleBackColor = False
        '
        'n50
        '
        Me.n50.BackColor = System.Drawing.Color.Fuchsia
        Me.n50.Enabled = False
        Me.n50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n50.Location = New System.Drawing.Point(612, 495)
        Me.n50.Name = "n50"
        Me.n50.Size = New System.Drawing.Size(86, 25)
        Me.n50.TabIndex = 223
        Me.n50.Tag = ""
        Me.n50.Text = "大場美奈"
        Me.n50.UseVisualStyleBackColor = False
        '
        'n51
        '
        Me.n51.BackColor = System.Drawing.Color.Fuchsia
        Me.n51.Enabled = False
        Me.n51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n51.Location = New System.Drawing.Point(612, 520)
        Me.n51.Name = "n51"
        Me.n51.Size = New System.Drawing.Size(86, 25)
        Me.n51.TabIndex = 224
        Me.n51.Tag = ""
        Me.n51.Text = "大家志津香"
        Me.n51.UseVisualStyleBackColor = False
        '
        'n52
        '
        Me.n52.BackColor = System.Drawing.Color.Fuchsia
        Me.n52.Enabled = False
        Me.n52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n52.Location = New System.Drawing.Point(612, 545)
        Me.n52.Name = "n52"
        Me.n52.Size = New System.Drawing.Size(86, 25)
        Me.n52.TabIndex = 225
        Me.n52.Tag = ""
        Me.n52.Text = "柏木由紀"
        Me.n52.UseVisualStyleBackColor = False
        '
        'n53
        '
        Me.n53.BackColor = System.Drawing.Color.Fuchsia
        Me.n53.Enabled = False
        Me.n53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n53.Location = New System.Drawing.Point(699, 370)
        Me.n53.Name = "n53"
        Me.n53.Size = New System.Drawing.Size(86, 25)
        Me.n53.TabIndex = 226
        Me.n53.Tag = ""
        Me.n53.Text = "片山陽加"
        Me.n53.UseVisualStyleBackColor = False
        '
        'n54
        '
        Me.n54.BackColor = System.Drawing.Color.Fuchsia
        Me.n54.Enabled = False
        Me.n54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n54.Location = New System.Drawing.Point(699, 395)
        Me.n54.Name = "n54"
        Me.n54.Size = New System.Drawing.Size(86, 25)
        Me.n54.TabIndex = 227
        Me.n54.Tag = ""
        Me.n54.Text = "加藤玲奈"
        Me.n54.UseVisualStyleBackColor = False
        '
        'n55
        '
        Me.n55.BackColor = System.Drawing.Color.Fuchsia
        Me.n55.Enabled = False
        Me.n55.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n55.Location = New System.Drawing.Point(699, 420)
        Me.n55.Name = "n55"
        Me.n55.Size = New System.Drawing.Size(86, 25)
        Me.n55.TabIndex = 228
        Me.n55.Tag = ""
        Me.n55.Text = "小嶋菜月"
        Me.n55.UseVisualStyleBackColor = False
        '
        'n56
        '
        Me.n56.BackColor = System.Drawing.Color.Fuchsia
        Me.n56.Enabled = False
        Me.n56.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n56.Location = New System.Drawing.Point(699, 445)
        Me.n56.Name = "n56"
        Me.n56.Size = New System.Drawing.Size(86, 25)
        Me.n56.TabIndex = 229
        Me.n56.Tag = ""
        Me.n56.Text = "小嶋陽菜"
        Me.n56.UseVisualStyleBackColor = False
        '
        'n57
        '
        Me.n57.BackColor = System.Drawing.Color.Fuchsia
        Me.n57.Enabled = False
        Me.n57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n57.Location = New System.Drawing.Point(699, 470)
        Me.n57.Name = "n57"
        Me.n57.Size = New System.Drawing.Size(86, 25)
        Me.n57.TabIndex = 230
        Me.n57.Tag = ""
        Me.n57.Text = "小森美果"
        Me.n57.UseVisualStyleBackColor = False
        '
        'n58
        '
        Me.n58.BackColor = System.Drawing.Color.Fuchsia
        Me.n58.Enabled = False
        Me.n58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n58.Location = New System.Drawing.Point(699, 495)
        Me.n58.Name = "n58"
        Me.n58.Size = New System.Drawing.Size(86, 25)
        Me.n58.TabIndex = 231
        Me.n58.Tag = ""
        Me.n58.Text = "島崎遥香"
        Me.n58.UseVisualStyleBackColor = False
        '
        'n59
        '
        Me.n59.BackColor = System.Drawing.Color.Fuchsia
        Me.n59.Enabled = False
        Me.n59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n59.Location = New System.Drawing.Point(699, 520)
        Me.n59.Name = "n59"
        Me.n59.Size = New System.Drawing.Size(86, 25)
        Me.n59.TabIndex = 232
        Me.n59.Tag = ""
        Me.n59.Text = "竹内美宥"
        Me.n59.UseVisualStyleBackColor = False
        '
        'n60
        '
        Me.n60.BackColor = System.Drawing.Color.Fuchsia
        Me.n60.Enabled = False
        Me.n60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n60.Location = New System.Drawing.Point(699, 545)
        Me.n60.Name = "n60"
        Me.n60.Size = New System.Drawing.Size(86, 25)
        Me.n60.TabIndex = 233
        Me.n60.Tag = ""
        Me.n60.Text = "田名部生来"
        Me.n60.UseVisualStyleBackColor = False
        '
        'n61
        '
        Me.n61.BackColor = System.Drawing.Color.Fuchsia
        Me.n61.Enabled = False
        Me.n61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n61.Location = New System.Drawing.Point(786, 370)
        Me.n61.Name = "n61"
        Me.n61.Size = New System.Drawing.Size(86, 25)
        Me.n61.TabIndex = 234
        Me.n61.Tag = ""
        Me.n61.Text = "中村麻里子"
        Me.n61.UseVisualStyleBackColor = False
        '
        'n62
        '
        Me.n62.BackColor = System.Drawing.Color.Fuchsia
        Me.n62.Enabled = False
        Me.n62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n62.Location = New System.Drawing.Point(786, 395)
        Me.n62.Name = "n62"
        Me.n62.Size = New System.Drawing.Size(86, 25)
        Me.n62.TabIndex = 235
        Me.n62.Tag = ""
        Me.n62.Text = "名取稚菜"
        Me.n62.UseVisualStyleBackColor = False
        '
        'n63
        '
        Me.n63.BackColor = System.Drawing.Color.Fuchsia
        Me.n63.Enabled = False
        Me.n63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n63.Location = New System.Drawing.Point(786, 420)
        Me.n63.Name = "n63"
        Me.n63.Size = New System.Drawing.Size(86, 25)
        Me.n63.TabIndex = 236
        Me.n63.Tag = ""
        Me.n63.Text = "野中美郷"
        Me.n63.UseVisualStyleBackColor = False
        '
        'n64
        '
        Me.n64.BackColor = System.Drawing.Color.Fuchsia
        Me.n64.Enabled = False
        Me.n64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n64.Location = New System.Drawing.Point(786, 445)
        Me.n64.Name = "n64"
        Me.n64.Size = New System.Drawing.Size(86, 25)
        Me.n64.TabIndex = 237
        Me.n64.Tag = ""
        Me.n64.Text = "藤江れいな"
        Me.n64.UseVisualStyleBackColor = False
        '
        'n65
        '
        Me.n65.BackColor = System.Drawing.Color.Fuchsia
        Me.n65.Enabled = False
        Me.n65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n65.Location = New System.Drawing.Point(786, 470)
        Me.n65.Name = "n65"
        Me.n65.Size = New System.Drawing.Size(86, 25)
        Me.n65.TabIndex = 238
        Me.n65.Tag = ""
        Me.n65.Text = "峯岸みなみ"
        Me.n65.UseVisualStyleBackColor = False
        '
        'n66
        '
        Me.n66.BackColor = System.Drawing.Color.Fuchsia
        Me.n66.Enabled = False
        Me.n66.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n66.Location = New System.Drawing.Point(786, 495)
        Me.n66.Name = "n66"
        Me.n66.Size = New System.Drawing.Size(86, 25)
        Me.n66.TabIndex = 239
        Me.n66.Tag = ""
        Me.n66.Text = "山内鈴蘭"
        Me.n66.UseVisualStyleBackColor = False
        '
        'n67
        '
        Me.n67.BackColor = System.Drawing.Color.Fuchsia
        Me.n67.Enabled = False
        Me.n67.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.n67.Location = New System.Drawing.Point(786, 520)
        Me.n67.Name = "n67"
        Me.n67.Size = New System.Drawing.Size(86, 25)
        Me.n67.TabIndex = 240
        Me.n67.Tag = ""
        Me.n67.Text = "渡辺美優紀"
        Me.n67.UseVisualStyleBackColor = False
        '
        'sto
        '
        Me.sto.AutoSize = True
        Me.sto.BackColor = System.Drawing.Color.Transparent
        Me.sto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sto.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sto.ForeColor = System.Drawing.Color.DarkRed
        Me.sto.Location = New System.Drawing.Point(542, 107)
        Me.sto.Name = "sto"
        Me.sto.Size = New System.Drawing.Size(64, 27)
        Me.sto.TabIndex = 241
        Me.sto.Text = "Stop"
        Me.sto.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'erabu
        '
        Me.erabu.AutoSize = True
        Me.erabu.BackColor = System.Drawing.Color.Transparent
        Me.erabu.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.erabu.ForeColor = System.Drawing.Color.Red
        Me.erabu.Location = New System.Drawing.Point(274, 254)
        Me.erabu.Name = "erabu"
        Me.erabu.Size = New System.Drawing.Size(370, 21)
        Me.erabu.TabIndex = 242
        Me.erabu.Text = "このメンバーの名前を選んで当ててください"
        Me.erabu.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 500
        '
        'Timer3
        '
        Me.Timer3.Interval = 2000
        '
        'tai
        '
        Me.tai.AutoSize = True
        Me.tai.BackColor = System.Drawing.Color.Transparent
        Me.tai.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tai.ForeColor = System.Drawing.Color.Green
        Me.tai.Location = New System.Drawing.Point(28, 22)
        Me.tai.Name = "tai"
        Me.tai.Size = New System.Drawing.Size(258, 33)
        Me.tai.TabIndex = 243
        Me.tai.Text = "ＡＫＢ４８ All-stars"
        '
        'keka1
        '
        Me.keka1.AutoSize = True
        Me.keka1.BackColor = System.Drawing.Color.Transparent
        Me.keka1.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.keka1.ForeColor = System.Drawing.Color.DarkViolet
        Me.keka1.Location = New System.Drawing.Point(203, 185)
        Me.keka1.Name = "keka1"
        Me.keka1.Size = New System.Drawing.Size(312, 33)
        Me.keka1.TabIndex = 244
        Me.keka1.Text = "ＡＫＢ４８今回の成績は"
        Me.keka1.Visible = False
        '
        'keka2
        '
        Me.keka2.AutoSize = True
        Me.keka2.BackColor = System.Drawing.Color.Transparent
        Me.keka2.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.keka2.ForeColor = System.Drawing.Color.DarkViolet
        Me.keka2.Location = New System.Drawing.Point(615, 185)
        Me.keka2.Name = "keka2"
        Me.keka2.Size = New System.Drawing.Size(100, 33)
        Me.keka2.TabIndex = 245
        Me.keka2.Text = "点です"
        Me.keka2.Visible = False
        '
        'keka3
        '
        Me.keka3.BackColor = System.Drawing.Color.Transparent
        Me.keka3.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.keka3.ForeColor = System.Drawing.Color.DarkViolet
        Me.keka3.Location = New System.Drawing.Point(521, 185)
        Me.keka3.Name = "keka3"
        Me.keka3.Size = New System.Drawing.Size(88, 33)
        Me.keka3.TabIndex = 246
        Me.keka3.Text = "000"
        Me.keka3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.keka3.Visible = False
        '
        'Timer4
        '
        Me.Timer4.Interval = 2300
        '
        'suro1
        '
        Me.suro1.AutoSize = True
        Me.suro1.BackColor = System.Drawing.Color.Transparent
        Me.suro1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.suro1.Enabled = False
        Me.suro1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suro1.ForeColor = System.Drawing.Color.Red
        Me.suro1.Location = New System.Drawing.Point(535, 78)
        Me.suro1.Name = "suro1"
        Me.suro1.Size = New System.Drawing.Size(111, 19)
        Me.suro1.TabIndex = 247
        Me.suro1.Text = "スローチャンス"
        '
        'suro2
        '
        Me.suro2.AutoSize = True
        Me.suro2.BackColor = System.Drawing.Color.Transparent
        Me.suro2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.suro2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suro2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.suro2.Location = New System.Drawing.Point(695, 78)
        Me.suro2.Name = "suro2"
        Me.suro2.Size = New System.Drawing.Size(19, 19)
        Me.suro2.TabIndex = 248
        Me.suro2.Text = "2"
        '
        'suro3
        '
        Me.suro3.AutoSize = True
        Me.suro3.BackColor = System.Drawing.Color.Transparent
        Me.suro3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.suro3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suro3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.suro3.Location = New System.Drawing.Point(649, 78)
        Me.suro3.Name = "suro3"
        Me.suro3.Size = New System.Drawing.Size(40, 19)
        Me.suro3.TabIndex = 249
        Me.suro3.Text = "残り"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(824, 185)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(87, 16)
        Me.LinkLabel1.TabIndex = 250
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "HomePage"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(824, 212)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 16)
        Me.Label3.TabIndex = 251
        Me.Label3.Text = "Reset"
        '
        'ending1
        '
        Me.ending1.Interval = 200
        '
        'endp1
        '
        Me.endp1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.endp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.endp1.Image = My.Resources.Resources.watanabe
        Me.endp1.Location = New System.Drawing.Point(66, 589)
        Me.endp1.Name = "endp1"
        Me.endp1.Size = New System.Drawing.Size(220, 131)
        Me.endp1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.endp1.TabIndex = 252
        Me.endp1.TabStop = False
        '
        'endp2
        '
        Me.endp2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.endp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.endp2.Image = My.Resources.Resources.oshima
        Me.endp2.Location = New System.Drawing.Point(353, 589)
        Me.endp2.Name = "endp2"
        Me.endp2.Size = New System.Drawing.Size(220, 131)
        Me.endp2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.endp2.TabIndex = 253
        Me.endp2.TabStop = False
        '
        'endp3
        '
        Me.endp3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.endp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.endp3.Image = My.Resources.Resources.kashiwagi
        Me.endp3.Location = New System.Drawing.Point(626, 589)
        Me.endp3.Name = "endp3"
        Me.endp3.Size = New System.Drawing.Size(220, 131)
        Me.endp3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.endp3.TabIndex = 254
        Me.endp3.TabStop = False
        '
        'ending2
        '
        '
        'ending3
        '
        Me.ending3.Interval = 2500
        '
        'tokei
        '
        Me.tokei.AutoSize = True
        Me.tokei.BackColor = System.Drawing.Color.Transparent
        Me.tokei.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tokei.ForeColor = System.Drawing.Color.Navy
        Me.tokei.Location = New System.Drawing.Point(721, 127)
        Me.tokei.Name = "tokei"
        Me.tokei.Size = New System.Drawing.Size(20, 19)
        Me.tokei.TabIndex = 255
        Me.tokei.Text = "0"
        '
        'a1
        '
        Me.a1.BackColor = System.Drawing.Color.White
        Me.a1.BackgroundImage = My.Resources.Resources.izuta
        Me.a1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a1.Location = New System.Drawing.Point(12, 280)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(24, 24)
        Me.a1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a1.TabIndex = 256
        Me.a1.TabStop = False
        Me.a1.Tag = "3"
        Me.a1.Visible = False
        '
        'a2
        '
        Me.a2.BackColor = System.Drawing.Color.White
        Me.a2.BackgroundImage = My.Resources.Resources.iriyama
        Me.a2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a2.Location = New System.Drawing.Point(34, 280)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(24, 24)
        Me.a2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a2.TabIndex = 257
        Me.a2.TabStop = False
        Me.a2.Tag = "3"
        Me.a2.Visible = False
        '
        'a3
        '
        Me.a3.BackColor = System.Drawing.Color.White
        Me.a3.BackgroundImage = My.Resources.Resources.iwata
        Me.a3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a3.Location = New System.Drawing.Point(52, 280)
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(24, 24)
        Me.a3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a3.TabIndex = 258
        Me.a3.TabStop = False
        Me.a3.Tag = "3"
        Me.a3.Visible = False
        '
        'a4
        '
        Me.a4.BackColor = System.Drawing.Color.White
        Me.a4.BackgroundImage = My.Resources.Resources.osima_r
        Me.a4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a4.Location = New System.Drawing.Point(72, 280)
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(24, 24)
        Me.a4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a4.TabIndex = 259
        Me.a4.TabStop = False
        Me.a4.Tag = "3"
        Me.a4.Visible = False
        '
        'a5
        '
        Me.a5.BackColor = System.Drawing.Color.White
        Me.a5.BackgroundImage = My.Resources.Resources.kawanisi
        Me.a5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a5.Location = New System.Drawing.Point(92, 280)
        Me.a5.Name = "a5"
        Me.a5.Size = New System.Drawing.Size(24, 24)
        Me.a5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a5.TabIndex = 260
        Me.a5.TabStop = False
        Me.a5.Tag = "3"
        Me.a5.Visible = False
        '
        'a6
        '
        Me.a6.BackColor = System.Drawing.Color.White
        Me.a6.BackgroundImage = My.Resources.Resources.kawaei
        Me.a6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a6.Location = New System.Drawing.Point(114, 280)
        Me.a6.Name = "a6"
        Me.a6.Size = New System.Drawing.Size(24, 24)
        Me.a6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a6.TabIndex = 261
        Me.a6.TabStop = False
        Me.a6.Tag = "3"
        Me.a6.Visible = False
        '
        'a7
        '
        Me.a7.BackColor = System.Drawing.Color.White
        Me.a7.BackgroundImage = My.Resources.Resources.kikuchi
        Me.a7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a7.Location = New System.Drawing.Point(138, 280)
        Me.a7.Name = "a7"
        Me.a7.Size = New System.Drawing.Size(24, 24)
        Me.a7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a7.TabIndex = 262
        Me.a7.TabStop = False
        Me.a7.Tag = "3"
        Me.a7.Visible = False
        '
        'a8
        '
        Me.a8.BackColor = System.Drawing.Color.White
        Me.a8.BackgroundImage = My.Resources.Resources.kotani
        Me.a8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a8.Location = New System.Drawing.Point(162, 280)
        Me.a8.Name = "a8"
        Me.a8.Size = New System.Drawing.Size(24, 24)
        Me.a8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a8.TabIndex = 263
        Me.a8.TabStop = False
        Me.a8.Tag = "3"
        Me.a8.Visible = False
        '
        'a9
        '
        Me.a9.BackColor = System.Drawing.Color.White
        Me.a9.BackgroundImage = My.Resources.Resources.kobayashi_m
        Me.a9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a9.Location = New System.Drawing.Point(188, 280)
        Me.a9.Name = "a9"
        Me.a9.Size = New System.Drawing.Size(24, 24)
        Me.a9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a9.TabIndex = 264
        Me.a9.TabStop = False
        Me.a9.Tag = "3"
        Me.a9.Visible = False
        '
        'a10
        '
        Me.a10.BackColor = System.Drawing.Color.White
        Me.a10.BackgroundImage = My.Resources.Resources.sato_s
        Me.a10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a10.Location = New System.Drawing.Point(200, 280)
        Me.a10.Name = "a10"
        Me.a10.Size = New System.Drawing.Size(24, 24)
        Me.a10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a10.TabIndex = 265
        Me.a10.TabStop = False
        Me.a10.Tag = "3"
        Me.a10.Visible = False
        '
        'a11
        '
        Me.a11.BackColor = System.Drawing.Color.White
        Me.a11.BackgroundImage = My.Resources.Resources.sato_n
        Me.a11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a11.Location = New System.Drawing.Point(225, 280)
        Me.a11.Name = "a11"
        Me.a11.Size = New System.Drawing.Size(24, 24)
        Me.a11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a11.TabIndex = 266
        Me.a11.TabStop = False
        Me.a11.Tag = "3"
        Me.a11.Visible = False
        '
        'a12
        '
        Me.a12.BackColor = System.Drawing.Color.White
        Me.a12.BackgroundImage = My.Resources.Resources.shinoda
        Me.a12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a12.Location = New System.Drawing.Point(241, 280)
        Me.a12.Name = "a12"
        Me.a12.Size = New System.Drawing.Size(24, 24)
        Me.a12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a12.TabIndex = 267
        Me.a12.TabStop = False
        Me.a12.Tag = "3"
        Me.a12.Visible = False
        '
        'a13
        '
        Me.a13.BackColor = System.Drawing.Color.White
        Me.a13.BackgroundImage = My.Resources.Resources.takahashi_j
        Me.a13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a13.Location = New System.Drawing.Point(262, 280)
        Me.a13.Name = "a13"
        Me.a13.Size = New System.Drawing.Size(24, 24)
        Me.a13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a13.TabIndex = 268
        Me.a13.TabStop = False
        Me.a13.Tag = "3"
        Me.a13.Visible = False
        '
        'a14
        '
        Me.a14.BackColor = System.Drawing.Color.White
        Me.a14.BackgroundImage = My.Resources.Resources.takahashi_m
        Me.a14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a14.Location = New System.Drawing.Point(282, 280)
        Me.a14.Name = "a14"
        Me.a14.Size = New System.Drawing.Size(24, 24)
        Me.a14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a14.TabIndex = 269
        Me.a14.TabStop = False
        Me.a14.Tag = "3"
        Me.a14.Visible = False
        '
        'a15
        '
        Me.a15.BackColor = System.Drawing.Color.White
        Me.a15.BackgroundImage = My.Resources.Resources.tano
        Me.a15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a15.Location = New System.Drawing.Point(303, 278)
        Me.a15.Name = "a15"
        Me.a15.Size = New System.Drawing.Size(24, 24)
        Me.a15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a15.TabIndex = 270
        Me.a15.TabStop = False
        Me.a15.Tag = "3"
        Me.a15.Visible = False
        '
        'a16
        '
        Me.a16.BackColor = System.Drawing.Color.White
        Me.a16.BackgroundImage = My.Resources.Resources.nakatuka
        Me.a16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a16.Location = New System.Drawing.Point(323, 280)
        Me.a16.Name = "a16"
        Me.a16.Size = New System.Drawing.Size(24, 24)
        Me.a16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a16.TabIndex = 271
        Me.a16.TabStop = False
        Me.a16.Tag = "3"
        Me.a16.Visible = False
        '
        'a17
        '
        Me.a17.BackColor = System.Drawing.Color.White
        Me.a17.BackgroundImage = My.Resources.Resources.nakamata
        Me.a17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a17.Location = New System.Drawing.Point(342, 278)
        Me.a17.Name = "a17"
        Me.a17.Size = New System.Drawing.Size(24, 24)
        Me.a17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a17.TabIndex = 272
        Me.a17.TabStop = False
        Me.a17.Tag = "3"
        Me.a17.Visible = False
        '
        'a18
        '
        Me.a18.BackColor = System.Drawing.Color.White
        Me.a18.BackgroundImage = My.Resources.Resources.nito
        Me.a18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a18.Location = New System.Drawing.Point(359, 278)
        Me.a18.Name = "a18"
        Me.a18.Size = New System.Drawing.Size(24, 24)
        Me.a18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a18.TabIndex = 273
        Me.a18.TabStop = False
        Me.a18.Tag = "3"
        Me.a18.Visible = False
        '
        'a19
        '
        Me.a19.BackColor = System.Drawing.Color.White
        Me.a19.BackgroundImage = My.Resources.Resources.matui_s
        Me.a19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a19.Location = New System.Drawing.Point(372, 278)
        Me.a19.Name = "a19"
        Me.a19.Size = New System.Drawing.Size(24, 24)
        Me.a19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a19.TabIndex = 274
        Me.a19.TabStop = False
        Me.a19.Tag = "3"
        Me.a19.Visible = False
        '
        'a20
        '
        Me.a20.BackColor = System.Drawing.Color.White
        Me.a20.BackgroundImage = My.Resources.Resources.morikawa
        Me.a20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a20.Location = New System.Drawing.Point(392, 278)
        Me.a20.Name = "a20"
        Me.a20.Size = New System.Drawing.Size(24, 24)
        Me.a20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a20.TabIndex = 275
        Me.a20.TabStop = False
        Me.a20.Tag = "3"
        Me.a20.Visible = False
        '
        'a21
        '
        Me.a21.BackColor = System.Drawing.Color.White
        Me.a21.BackgroundImage = My.Resources.Resources.yokoyama
        Me.a21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a21.Location = New System.Drawing.Point(419, 280)
        Me.a21.Name = "a21"
        Me.a21.Size = New System.Drawing.Size(24, 24)
        Me.a21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a21.TabIndex = 276
        Me.a21.TabStop = False
        Me.a21.Tag = "3"
        Me.a21.Visible = False
        '
        'a22
        '
        Me.a22.BackColor = System.Drawing.Color.White
        Me.a22.BackgroundImage = My.Resources.Resources.watanabe_m
        Me.a22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a22.Location = New System.Drawing.Point(447, 279)
        Me.a22.Name = "a22"
        Me.a22.Size = New System.Drawing.Size(24, 24)
        Me.a22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a22.TabIndex = 277
        Me.a22.TabStop = False
        Me.a22.Tag = "3"
        Me.a22.Visible = False
        '
        'k1
        '
        Me.k1.BackColor = System.Drawing.Color.White
        Me.k1.BackgroundImage = My.Resources.Resources.akimoto
        Me.k1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k1.Location = New System.Drawing.Point(482, 280)
        Me.k1.Name = "k1"
        Me.k1.Size = New System.Drawing.Size(24, 24)
        Me.k1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k1.TabIndex = 278
        Me.k1.TabStop = False
        Me.k1.Tag = "3"
        Me.k1.Visible = False
        '
        'k2
        '
        Me.k2.BackColor = System.Drawing.Color.White
        Me.k2.BackgroundImage = My.Resources.Resources.abe
        Me.k2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k2.Location = New System.Drawing.Point(508, 280)
        Me.k2.Name = "k2"
        Me.k2.Size = New System.Drawing.Size(24, 24)
        Me.k2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k2.TabIndex = 279
        Me.k2.TabStop = False
        Me.k2.Tag = "3"
        Me.k2.Visible = False
        '
        'k3
        '
        Me.k3.BackColor = System.Drawing.Color.White
        Me.k3.BackgroundImage = My.Resources.Resources.itano
        Me.k3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k3.Location = New System.Drawing.Point(522, 280)
        Me.k3.Name = "k3"
        Me.k3.Size = New System.Drawing.Size(24, 24)
        Me.k3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k3.TabIndex = 280
        Me.k3.TabStop = False
        Me.k3.Tag = "3"
        Me.k3.Visible = False
        '
        'k4
        '
        Me.k4.BackColor = System.Drawing.Color.White
        Me.k4.BackgroundImage = My.Resources.Resources.uchida
        Me.k4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k4.Location = New System.Drawing.Point(539, 280)
        Me.k4.Name = "k4"
        Me.k4.Size = New System.Drawing.Size(24, 24)
        Me.k4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k4.TabIndex = 281
        Me.k4.TabStop = False
        Me.k4.Tag = "3"
        Me.k4.Visible = False
        '
        'k5
        '
        Me.k5.BackColor = System.Drawing.Color.White
        Me.k5.BackgroundImage = My.Resources.Resources.oshima1
        Me.k5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k5.Location = New System.Drawing.Point(549, 280)
        Me.k5.Name = "k5"
        Me.k5.Size = New System.Drawing.Size(24, 24)
        Me.k5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k5.TabIndex = 282
        Me.k5.TabStop = False
        Me.k5.Tag = "3"
        Me.k5.Visible = False
        '
        'k7
        '
        Me.k7.BackColor = System.Drawing.Color.White
        Me.k7.BackgroundImage = My.Resources.Resources.kuramochi
        Me.k7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k7.Location = New System.Drawing.Point(587, 280)
        Me.k7.Name = "k7"
        Me.k7.Size = New System.Drawing.Size(24, 24)
        Me.k7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k7.TabIndex = 284
        Me.k7.TabStop = False
        Me.k7.Tag = "3"
        Me.k7.Visible = False
        '
        'k8
        '
        Me.k8.BackColor = System.Drawing.Color.White
        Me.k8.BackgroundImage = My.Resources.Resources.kobayasi_k
        Me.k8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k8.Location = New System.Drawing.Point(612, 280)
        Me.k8.Name = "k8"
        Me.k8.Size = New System.Drawing.Size(24, 24)
        Me.k8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k8.TabIndex = 285
        Me.k8.TabStop = False
        Me.k8.Tag = "3"
        Me.k8.Visible = False
        '
        'k9
        '
        Me.k9.BackColor = System.Drawing.Color.White
        Me.k9.BackgroundImage = My.Resources.Resources.sato_a
        Me.k9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k9.Location = New System.Drawing.Point(624, 280)
        Me.k9.Name = "k9"
        Me.k9.Size = New System.Drawing.Size(24, 24)
        Me.k9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k9.TabIndex = 286
        Me.k9.TabStop = False
        Me.k9.Tag = "3"
        Me.k9.Visible = False
        '
        'k10
        '
        Me.k10.BackColor = System.Drawing.Color.White
        Me.k10.BackgroundImage = My.Resources.Resources.shimada
        Me.k10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k10.Location = New System.Drawing.Point(642, 280)
        Me.k10.Name = "k10"
        Me.k10.Size = New System.Drawing.Size(24, 24)
        Me.k10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k10.TabIndex = 287
        Me.k10.TabStop = False
        Me.k10.Tag = "3"
        Me.k10.Visible = False
        '
        'k11
        '
        Me.k11.BackColor = System.Drawing.Color.White
        Me.k11.BackgroundImage = My.Resources.Resources.suzuki_s
        Me.k11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k11.Location = New System.Drawing.Point(654, 280)
        Me.k11.Name = "k11"
        Me.k11.Size = New System.Drawing.Size(24, 24)
        Me.k11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k11.TabIndex = 288
        Me.k11.TabStop = False
        Me.k11.Tag = "3"
        Me.k11.Visible = False
        '
        'k12
        '
        Me.k12.BackColor = System.Drawing.Color.White
        Me.k12.BackgroundImage = My.Resources.Resources.konno
        Me.k12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k12.Location = New System.Drawing.Point(672, 280)
        Me.k12.Name = "k12"
        Me.k12.Size = New System.Drawing.Size(24, 24)
        Me.k12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k12.TabIndex = 289
        Me.k12.TabStop = False
        Me.k12.Tag = "3"
        Me.k12.Visible = False
        '
        'k13
        '
        Me.k13.BackColor = System.Drawing.Color.White
        Me.k13.BackgroundImage = My.Resources.Resources.nakata
        Me.k13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k13.Location = New System.Drawing.Point(691, 280)
        Me.k13.Name = "k13"
        Me.k13.Size = New System.Drawing.Size(24, 24)
        Me.k13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k13.TabIndex = 290
        Me.k13.TabStop = False
        Me.k13.Tag = "3"
        Me.k13.Visible = False
        '
        'k14
        '
        Me.k14.BackColor = System.Drawing.Color.White
        Me.k14.BackgroundImage = My.Resources.Resources.nakaya
        Me.k14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k14.Location = New System.Drawing.Point(706, 280)
        Me.k14.Name = "k14"
        Me.k14.Size = New System.Drawing.Size(24, 24)
        Me.k14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k14.TabIndex = 291
        Me.k14.TabStop = False
        Me.k14.Tag = "3"
        Me.k14.Visible = False
        '
        'k15
        '
        Me.k15.BackColor = System.Drawing.Color.White
        Me.k15.BackgroundImage = My.Resources.Resources.nagao
        Me.k15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k15.Location = New System.Drawing.Point(721, 280)
        Me.k15.Name = "k15"
        Me.k15.Size = New System.Drawing.Size(24, 24)
        Me.k15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k15.TabIndex = 292
        Me.k15.TabStop = False
        Me.k15.Tag = "3"
        Me.k15.Visible = False
        '
        'k16
        '
        Me.k16.BackColor = System.Drawing.Color.White
        Me.k16.BackgroundImage = My.Resources.Resources.fujita_n
        Me.k16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k16.Location = New System.Drawing.Point(736, 280)
        Me.k16.Name = "k16"
        Me.k16.Size = New System.Drawing.Size(24, 24)
        Me.k16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k16.TabIndex = 293
        Me.k16.TabStop = False
        Me.k16.Tag = "3"
        Me.k16.Visible = False
        '
        'k17
        '
        Me.k17.BackColor = System.Drawing.Color.White
        Me.k17.BackgroundImage = My.Resources.Resources.maeda
        Me.k17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k17.Location = New System.Drawing.Point(751, 279)
        Me.k17.Name = "k17"
        Me.k17.Size = New System.Drawing.Size(24, 24)
        Me.k17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k17.TabIndex = 294
        Me.k17.TabStop = False
        Me.k17.Tag = "3"
        Me.k17.Visible = False
        '
        'k18
        '
        Me.k18.BackColor = System.Drawing.Color.White
        Me.k18.BackgroundImage = My.Resources.Resources.masuda
        Me.k18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k18.Location = New System.Drawing.Point(766, 280)
        Me.k18.Name = "k18"
        Me.k18.Size = New System.Drawing.Size(24, 24)
        Me.k18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k18.TabIndex = 295
        Me.k18.TabStop = False
        Me.k18.Tag = "3"
        Me.k18.Visible = False
        '
        'k19
        '
        Me.k19.BackColor = System.Drawing.Color.White
        Me.k19.BackgroundImage = My.Resources.Resources.matui
        Me.k19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k19.Location = New System.Drawing.Point(781, 280)
        Me.k19.Name = "k19"
        Me.k19.Size = New System.Drawing.Size(24, 24)
        Me.k19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k19.TabIndex = 296
        Me.k19.TabStop = False
        Me.k19.Tag = "3"
        Me.k19.Visible = False
        '
        'k20
        '
        Me.k20.BackColor = System.Drawing.Color.White
        Me.k20.BackgroundImage = My.Resources.Resources.matubara
        Me.k20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k20.Location = New System.Drawing.Point(792, 280)
        Me.k20.Name = "k20"
        Me.k20.Size = New System.Drawing.Size(24, 24)
        Me.k20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k20.TabIndex = 297
        Me.k20.TabStop = False
        Me.k20.Tag = "3"
        Me.k20.Visible = False
        '
        'k21
        '
        Me.k21.BackColor = System.Drawing.Color.White
        Me.k21.BackgroundImage = My.Resources.Resources.miyazaki
        Me.k21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k21.Location = New System.Drawing.Point(809, 280)
        Me.k21.Name = "k21"
        Me.k21.Size = New System.Drawing.Size(24, 24)
        Me.k21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k21.TabIndex = 298
        Me.k21.TabStop = False
        Me.k21.Tag = "3"
        Me.k21.Visible = False
        '
        'k22
        '
        Me.k22.BackColor = System.Drawing.Color.White
        Me.k22.BackgroundImage = My.Resources.Resources.muto
        Me.k22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k22.Location = New System.Drawing.Point(822, 280)
        Me.k22.Name = "k22"
        Me.k22.Size = New System.Drawing.Size(24, 24)
        Me.k22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k22.TabIndex = 299
        Me.k22.TabStop = False
        Me.k22.Tag = "3"
        Me.k22.Visible = False
        '
        'b1
        '
        Me.b1.BackColor = System.Drawing.Color.White
        Me.b1.BackgroundImage = My.Resources.Resources.ishida_a
        Me.b1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b1.Location = New System.Drawing.Point(482, 310)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(24, 24)
        Me.b1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b1.TabIndex = 300
        Me.b1.TabStop = False
        Me.b1.Tag = "3"
        Me.b1.Visible = False
        '
        'b2
        '
        Me.b2.BackColor = System.Drawing.Color.White
        Me.b2.BackgroundImage = My.Resources.Resources.ishida_h
        Me.b2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b2.Location = New System.Drawing.Point(494, 310)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(24, 24)
        Me.b2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b2.TabIndex = 301
        Me.b2.TabStop = False
        Me.b2.Tag = "3"
        Me.b2.Visible = False
        '
        'b3
        '
        Me.b3.BackColor = System.Drawing.Color.White
        Me.b3.BackgroundImage = My.Resources.Resources.ichikawa
        Me.b3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b3.Location = New System.Drawing.Point(510, 310)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(24, 24)
        Me.b3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b3.TabIndex = 302
        Me.b3.TabStop = False
        Me.b3.Tag = "3"
        Me.b3.Visible = False
        '
        'b4
        '
        Me.b4.BackColor = System.Drawing.Color.White
        Me.b4.BackgroundImage = My.Resources.Resources.iwasa
        Me.b4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b4.Location = New System.Drawing.Point(527, 310)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(24, 24)
        Me.b4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b4.TabIndex = 303
        Me.b4.TabStop = False
        Me.b4.Tag = "3"
        Me.b4.Visible = False
        '
        'b5
        '
        Me.b5.BackColor = System.Drawing.Color.White
        Me.b5.BackgroundImage = My.Resources.Resources.umeda
        Me.b5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b5.Location = New System.Drawing.Point(540, 310)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(24, 24)
        Me.b5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b5.TabIndex = 304
        Me.b5.TabStop = False
        Me.b5.Tag = "3"
        Me.b5.Visible = False
        '
        'b6
        '
        Me.b6.BackColor = System.Drawing.Color.White
        Me.b6.BackgroundImage = My.Resources.Resources.oba
        Me.b6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b6.Location = New System.Drawing.Point(557, 310)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(24, 24)
        Me.b6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b6.TabIndex = 305
        Me.b6.TabStop = False
        Me.b6.Tag = "3"
        Me.b6.Visible = False
        '
        'b7
        '
        Me.b7.BackColor = System.Drawing.Color.White
        Me.b7.BackgroundImage = My.Resources.Resources.oya
        Me.b7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b7.Location = New System.Drawing.Point(570, 310)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(24, 24)
        Me.b7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b7.TabIndex = 306
        Me.b7.TabStop = False
        Me.b7.Tag = "3"
        Me.b7.Visible = False
        '
        'b8
        '
        Me.b8.BackColor = System.Drawing.Color.White
        Me.b8.BackgroundImage = My.Resources.Resources.kashiwagi1
        Me.b8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b8.Location = New System.Drawing.Point(587, 310)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(24, 24)
        Me.b8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b8.TabIndex = 307
        Me.b8.TabStop = False
        Me.b8.Tag = "3"
        Me.b8.Visible = False
        '
        'b9
        '
        Me.b9.BackColor = System.Drawing.Color.White
        Me.b9.BackgroundImage = My.Resources.Resources.katayama
        Me.b9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b9.Location = New System.Drawing.Point(600, 310)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(24, 24)
        Me.b9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b9.TabIndex = 308
        Me.b9.TabStop = False
        Me.b9.Tag = "3"
        Me.b9.Visible = False
        '
        'b10
        '
        Me.b10.BackColor = System.Drawing.Color.White
        Me.b10.BackgroundImage = My.Resources.Resources.kato
        Me.b10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b10.Location = New System.Drawing.Point(620, 310)
        Me.b10.Name = "b10"
        Me.b10.Size = New System.Drawing.Size(24, 24)
        Me.b10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b10.TabIndex = 309
        Me.b10.TabStop = False
        Me.b10.Tag = "3"
        Me.b10.Visible = False
        '
        'b11
        '
        Me.b11.BackColor = System.Drawing.Color.White
        Me.b11.BackgroundImage = My.Resources.Resources.kojima_n
        Me.b11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b11.Location = New System.Drawing.Point(642, 310)
        Me.b11.Name = "b11"
        Me.b11.Size = New System.Drawing.Size(24, 24)
        Me.b11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b11.TabIndex = 310
        Me.b11.TabStop = False
        Me.b11.Tag = "3"
        Me.b11.Visible = False
        '
        'b12
        '
        Me.b12.BackColor = System.Drawing.Color.White
        Me.b12.BackgroundImage = My.Resources.Resources.kojima
        Me.b12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b12.Location = New System.Drawing.Point(654, 310)
        Me.b12.Name = "b12"
        Me.b12.Size = New System.Drawing.Size(24, 24)
        Me.b12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b12.TabIndex = 311
        Me.b12.TabStop = False
        Me.b12.Tag = "3"
        Me.b12.Visible = False
        '
        'b13
        '
        Me.b13.BackColor = System.Drawing.Color.White
        Me.b13.BackgroundImage = My.Resources.Resources.komori
        Me.b13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b13.Location = New System.Drawing.Point(672, 310)
        Me.b13.Name = "b13"
        Me.b13.Size = New System.Drawing.Size(24, 24)
        Me.b13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b13.TabIndex = 312
        Me.b13.TabStop = False
        Me.b13.Tag = "3"
        Me.b13.Visible = False
        '
        'b14
        '
        Me.b14.BackColor = System.Drawing.Color.White
        Me.b14.BackgroundImage = My.Resources.Resources.simazaki
        Me.b14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b14.Location = New System.Drawing.Point(691, 310)
        Me.b14.Name = "b14"
        Me.b14.Size = New System.Drawing.Size(24, 24)
        Me.b14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b14.TabIndex = 313
        Me.b14.TabStop = False
        Me.b14.Tag = "3"
        Me.b14.Visible = False
        '
        'b15
        '
        Me.b15.BackColor = System.Drawing.Color.White
        Me.b15.BackgroundImage = My.Resources.Resources.takeuchi
        Me.b15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b15.Location = New System.Drawing.Point(702, 310)
        Me.b15.Name = "b15"
        Me.b15.Size = New System.Drawing.Size(24, 24)
        Me.b15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b15.TabIndex = 314
        Me.b15.TabStop = False
        Me.b15.Tag = "3"
        Me.b15.Visible = False
        '
        'b16
        '
        Me.b16.BackColor = System.Drawing.Color.White
        Me.b16.BackgroundImage = My.Resources.Resources.tanabe
        Me.b16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b16.Location = New System.Drawing.Point(721, 310)
        Me.b16.Name = "b16"
        Me.b16.Size = New System.Drawing.Size(24, 24)
        Me.b16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b16.TabIndex = 315
        Me.b16.TabStop = False
        Me.b16.Tag = "3"
        Me.b16.Visible = False
        '
        'b17
        '
        Me.b17.BackColor = System.Drawing.Color.White
        Me.b17.BackgroundImage = My.Resources.Resources.nakamura
        Me.b17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b17.Location = New System.Drawing.Point(736, 309)
        Me.b17.Name = "b17"
        Me.b17.Size = New System.Drawing.Size(24, 24)
        Me.b17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b17.TabIndex = 316
        Me.b17.TabStop = False
        Me.b17.Tag = "3"
        Me.b17.Visible = False
        '
        'b18
        '
        Me.b18.BackColor = System.Drawing.Color.White
        Me.b18.BackgroundImage = My.Resources.Resources.natori
        Me.b18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b18.Location = New System.Drawing.Point(751, 310)
        Me.b18.Name = "b18"
        Me.b18.Size = New System.Drawing.Size(24, 24)
        Me.b18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b18.TabIndex = 317
        Me.b18.TabStop = False
        Me.b18.Tag = "3"
        Me.b18.Visible = False
        '
        'b19
        '
        Me.b19.BackColor = System.Drawing.Color.White
        Me.b19.BackgroundImage = My.Resources.Resources.nonaka
        Me.b19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b19.Location = New System.Drawing.Point(766, 310)
        Me.b19.Name = "b19"
        Me.b19.Size = New System.Drawing.Size(24, 24)
        Me.b19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b19.TabIndex = 318
        Me.b19.TabStop = False
        Me.b19.Tag = "3"
        Me.b19.Visible = False
        '
        'b20
        '
        Me.b20.BackColor = System.Drawing.Color.White
        Me.b20.BackgroundImage = My.Resources.Resources.fujie
        Me.b20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b20.Location = New System.Drawing.Point(781, 310)
        Me.b20.Name = "b20"
        Me.b20.Size = New System.Drawing.Size(24, 24)
        Me.b20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b20.TabIndex = 319
        Me.b20.TabStop = False
        Me.b20.Tag = "3"
        Me.b20.Visible = False
        '
        'b21
        '
        Me.b21.BackColor = System.Drawing.Color.White
        Me.b21.BackgroundImage = My.Resources.Resources.minegishi
        Me.b21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b21.Location = New System.Drawing.Point(796, 310)
        Me.b21.Name = "b21"
        Me.b21.Size = New System.Drawing.Size(24, 24)
        Me.b21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b21.TabIndex = 320
        Me.b21.TabStop = False
        Me.b21.Tag = "3"
        Me.b21.Visible = False
        '
        'b22
        '
        Me.b22.BackColor = System.Drawing.Color.White
        Me.b22.BackgroundImage = My.Resources.Resources.yamauchi
        Me.b22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b22.Location = New System.Drawing.Point(811, 310)
        Me.b22.Name = "b22"
        Me.b22.Size = New System.Drawing.Size(24, 24)
        Me.b22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b22.TabIndex = 321
        Me.b22.TabStop = False
        Me.b22.Tag = "3"
        Me.b22.Visible = False
        '
        'b23
        '
        Me.b23.BackColor = System.Drawing.Color.White
        Me.b23.BackgroundImage = My.Resources.Resources.watanabe1
        Me.b23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b23.Location = New System.Drawing.Point(822, 310)
        Me.b23.Name = "b23"
        Me.b23.Size = New System.Drawing.Size(24, 24)
        Me.b23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b23.TabIndex = 322
        Me.b23.TabStop = False
        Me.b23.Tag = "3"
        Me.b23.Visible = False
        '
        'k6
        '
        Me.k6.BackColor = System.Drawing.Color.White
        Me.k6.BackgroundImage = My.Resources.Resources.kitahara
        Me.k6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.k6.Image = My.Resources.Resources.kitahara
        Me.k6.Location = New System.Drawing.Point(569, 280)
        Me.k6.Name = "k6"
        Me.k6.Size = New System.Drawing.Size(24, 24)
        Me.k6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.k6.TabIndex = 323
        Me.k6.TabStop = False
        Me.k6.Tag = "3"
        Me.k6.Visible = False
        '
        'erabu2
        '
        Me.erabu2.AutoSize = True
        Me.erabu2.BackColor = System.Drawing.Color.Transparent
        Me.erabu2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.erabu2.ForeColor = System.Drawing.Color.Black
        Me.erabu2.Location = New System.Drawing.Point(67, 338)
        Me.erabu2.Name = "erabu2"
        Me.erabu2.Size = New System.Drawing.Size(59, 12)
        Me.erabu2.TabIndex = 324
        Me.erabu2.Text = "(H24.11～)"
        '
        'yonde
        '
        Me.yonde.AutoSize = True
        Me.yonde.BackColor = System.Drawing.Color.Transparent
        Me.yonde.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yonde.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.yonde.ForeColor = System.Drawing.Color.MidnightBlue
        Me.yonde.Location = New System.Drawing.Point(824, 158)
        Me.yonde.Name = "yonde"
        Me.yonde.Size = New System.Drawing.Size(68, 16)
        Me.yonde.TabIndex = 325
        Me.yonde.Text = "読んでね"
        '
        'AKB48
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._02426000052
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(919, 582)
        Me.Controls.Add(Me.yonde)
        Me.Controls.Add(Me.erabu2)
        Me.Controls.Add(Me.k6)
        Me.Controls.Add(Me.b23)
        Me.Controls.Add(Me.b22)
        Me.Controls.Add(Me.b21)
        Me.Controls.Add(Me.b20)
        Me.Controls.Add(Me.b19)
        Me.Controls.Add(Me.b18)
        Me.Controls.Add(Me.b17)
        Me.Controls.Add(Me.b16)
        Me.Controls.Add(Me.b15)
        Me.Controls.Add(Me.b14)
        Me.Controls.Add(Me.b13)
        Me.Controls.Add(Me.b12)
        Me.Controls.Add(Me.b11)
        Me.Controls.Add(Me.b10)
        Me.Controls.Add(Me.b9)
        Me.Controls.Add(Me.b8)
        Me.Controls.Add(Me.b7)
        Me.Controls.Add(Me.b6)
        Me.Controls.Add(Me.b5)
        Me.Controls.Add(Me.b4)
        Me.Controls.Add(Me.b3)
        Me.Controls.Add(Me.b2)
        Me.Controls.Add(Me.b1)
        Me.Controls.Add(Me.k22)
        Me.Controls.Add(Me.k21)
        Me.Controls.Add(Me.k20)
        Me.Controls.Add(Me.k19)
        Me.Controls.Add(Me.k18)
        Me.Controls.Add(Me.k17)
        Me.Controls.Add(Me.k16)
        Me.Controls.Add(Me.k15)
        Me.Controls.Add(Me.k14)
        Me.Controls.Add(Me.k13)
        Me.Controls.Add(Me.k12)
        Me.Controls.Add(Me.k11)
        Me.Controls.Add(Me.k10)
        Me.Controls.Add(Me.k9)
        Me.Controls.Add(Me.k8)
        Me.Controls.Add(Me.k7)
        Me.Controls.Add(Me.k5)
        Me.Controls.Add(Me.k4)
        Me.Controls.Add(Me.k3)
        Me.Controls.Add(Me.k2)
        Me.Controls.Add(Me.k1)
        Me.Controls.Add(Me.a22)
        Me.Controls.Add(Me.a21)
        Me.Controls.Add(Me.a20)
        Me.Controls.Add(Me.a19)
        Me.Controls.Add(Me.a18)
        Me.Controls.Add(Me.a17)
        Me.Controls.Add(Me.a16)
        Me.Controls.Add(Me.a15)
        Me.Controls.Add(Me.a14)
        Me.Controls.Add(Me.a13)
        Me.Controls.Add(Me.a12)
        Me.Controls.Add(Me.a11)
        Me.Controls.Add(Me.a10)
        Me.Controls.Add(Me.a9)
        Me.Controls.Add(Me.a8)
        Me.Controls.Add(Me.a7)
        Me.Controls.Add(Me.a6)
        Me.Controls.Add(Me.a5)
        Me.Controls.Add(Me.a4)
        Me.Controls.Add(Me.a3)
        Me.Controls.Add(Me.a2)
        Me.Controls.Add(Me.a1)
        Me.Controls.Add(Me.tokei)
        Me.Controls.Add(Me.endp3)
        Me.Controls.Add(Me.endp2)
        Me.Controls.Add(Me.endp1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.suro3)
        Me.Controls.Add(Me.suro2)
        Me.Controls.Add(Me.suro1)
        Me.Controls.Add(Me.keka3)
        Me.Controls.Add(Me.keka2)
        Me.Controls.Add(Me.keka1)
        Me.Controls.Add(Me.tai)
        Me.Controls.Add(Me.erabu)
        Me.Controls.Add(Me.sto)
        Me.Controls.Add(Me.n67)
        Me.Controls.Add(Me.n66)
        Me.Controls.Add(Me.n65)
        Me.Controls.Add(Me.n64)
        Me.Controls.Add(Me.n63)
        Me.Controls.Add(Me.n62)
        Me.Controls.Add(Me.n61)
        Me.Controls.Add(Me.n60)
        Me.Controls.Add(Me.n59)
        Me.Controls.Add(Me.n58)
        Me.Controls.Add(Me.n57)
        Me.Controls.Add(Me.n56)
        Me.Controls.Add(Me.n55)
        Me.Controls.Add(Me.n54)
        Me.Controls.Add(Me.n53)
        Me.Controls.Add(Me.n52)
        Me.Controls.Add(Me.n51)
        Me.Controls.Add(Me.n50)
        Me.Controls.Add(Me.n49)
        Me.Controls.Add(Me.n48)
        Me.Controls.Add(Me.n47)
        Me.Controls.Add(Me.n46)
        Me.Controls.Add(Me.n45)
        Me.Controls.Add(Me.n44)
        Me.Controls.Add(Me.n43)
        Me.Controls.Add(Me.n42)
        Me.Controls.Add(Me.n41)
        Me.Controls.Add(Me.n40)
        Me.Controls.Add(Me.n39)
        Me.Controls.Add(Me.n38)
        Me.Controls.Add(Me.n37)
        Me.Controls.Add(Me.n36)
        Me.Controls.Add(Me.n35)
        Me.Controls.Add(Me.n34)
        Me.Controls.Add(Me.n33)
        Me.Controls.Add(Me.n32)
        Me.Controls.Add(Me.n31)
        Me.Controls.Add(Me.n30)
        Me.Controls.Add(Me.n29)
        Me.Controls.Add(Me.n28)
        Me.Controls.Add(Me.n27)
        Me.Controls.Add(Me.n26)
        Me.Controls.Add(Me.n25)
        Me.Controls.Add(Me.n24)
        Me.Controls.Add(Me.n23)
        Me.Controls.Add(Me.n22)
        Me.Controls.Add(Me.n21)
        Me.Controls.Add(Me.n20)
        Me.Controls.Add(Me.n19)
        Me.Controls.Add(Me.n18)
        Me.Controls.Add(Me.n17)
        Me.Controls.Add(Me.n16)
        Me.Controls.Add(Me.n15)
        Me.Controls.Add(Me.n14)
        Me.Controls.Add(Me.n13)
        Me.Controls.Add(Me.n12)
        Me.Controls.Add(Me.n11)
        Me.Controls.Add(Me.n10)
        Me.Controls.Add(Me.n9)
        Me.Controls.Add(Me.n8)
        Me.Controls.Add(Me.n7)
        Me.Controls.Add(Me.n6)
        Me.Controls.Add(Me.n5)
        Me.Controls.Add(Me.n4)
        Me.Controls.Add(Me.n3)
        Me.Controls.Add(Me.n2)
        Me.Controls.Add(Me.n1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.setu)
        Me.Controls.Add(Me.tna3)
        Me.Controls.Add(Me.tna2)
        Me.Controls.Add(Me.tna1)
        Me.Controls.Add(Me.goukei2)
        Me.Controls.Add(Me.rou4)
        Me.Controls.Add(Me.rou3)
        Me.Controls.Add(Me.rou2)
        Me.Controls.Add(Me.rou1)
        Me.Controls.Add(Me.mankei)
        Me.Controls.Add(Me.goukei)
        Me.Controls.Add(Me.st)
        Me.Controls.Add(Me.sel1)
        Me.Controls.Add(Me.ts67)
        Me.Controls.Add(Me.ts66)
        Me.Controls.Add(Me.ts65)
        Me.Controls.Add(Me.ts64)
        Me.Controls.Add(Me.ts63)
        Me.Controls.Add(Me.ts62)
        Me.Controls.Add(Me.ts61)
        Me.Controls.Add(Me.ts60)
        Me.Controls.Add(Me.ts59)
        Me.Controls.Add(Me.ts58)
        Me.Controls.Add(Me.ts57)
        Me.Controls.Add(Me.ts56)
        Me.Controls.Add(Me.ts55)
        Me.Controls.Add(Me.ts54)
        Me.Controls.Add(Me.ts53)
        Me.Controls.Add(Me.ts52)
        Me.Controls.Add(Me.ts51)
        Me.Controls.Add(Me.ts50)
        Me.Controls.Add(Me.ts49)
        Me.Controls.Add(Me.ts48)
        Me.Controls.Add(Me.ts47)
        Me.Controls.Add(Me.ts46)
        Me.Controls.Add(Me.ts45)
        Me.Controls.Add(Me.ts44)
        Me.Controls.Add(Me.ts43)
        Me.Controls.Add(Me.ts42)
        Me.Controls.Add(Me.ts41)
        Me.Controls.Add(Me.ts40)
        Me.Controls.Add(Me.ts39)
        Me.Controls.Add(Me.ts38)
        Me.Controls.Add(Me.ts37)
        Me.Controls.Add(Me.ts36)
        Me.Controls.Add(Me.ts35)
        Me.Controls.Add(Me.ts34)
        Me.Controls.Add(Me.ts33)
        Me.Controls.Add(Me.ts32)
        Me.Controls.Add(Me.ts31)
        Me.Controls.Add(Me.ts30)
        Me.Controls.Add(Me.ts29)
        Me.Controls.Add(Me.ts28)
        Me.Controls.Add(Me.ts27)
        Me.Controls.Add(Me.ts26)
        Me.Controls.Add(Me.ts25)
        Me.Controls.Add(Me.ts24)
        Me.Controls.Add(Me.ts23)
        Me.Controls.Add(Me.ts22)
        Me.Controls.Add(Me.ts21)
        Me.Controls.Add(Me.ts20)
        Me.Controls.Add(Me.ts19)
        Me.Controls.Add(Me.ts18)
        Me.Controls.Add(Me.ts17)
        Me.Controls.Add(Me.ts16)
        Me.Controls.Add(Me.ts15)
        Me.Controls.Add(Me.ts14)
        Me.Controls.Add(Me.ts13)
        Me.Controls.Add(Me.ts12)
        Me.Controls.Add(Me.ts11)
        Me.Controls.Add(Me.ts10)
        Me.Controls.Add(Me.ts9)
        Me.Controls.Add(Me.ts8)
        Me.Controls.Add(Me.ts7)
        Me.Controls.Add(Me.ts6)
        Me.Controls.Add(Me.ts5)
        Me.Controls.Add(Me.ts4)
        Me.Controls.Add(Me.ts3)
        Me.Controls.Add(Me.ts2)
        Me.Controls.Add(Me.ts1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AKB48"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AKB48"
        CType(Me.ts1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ts61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.endp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.endp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.endp3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
