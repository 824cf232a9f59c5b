<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AKB48
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Windows Forms designer writes every field below, and the Timer components are added to
    ''' this container. Rename or delete fields through the designer. A Handles clause that names a
    ''' field that no longer exists stops the project compiling.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses on these fields. Assigning a new
    ''' PictureBox to one of them moves those handlers to the new object and unhooks them from the
    ''' old one. Friend makes each control reachable from any code in the assembly, so changing a
    ''' field's type can break callers outside this form.
    ''' </summary>
    Friend WithEvents ts1 As System.Windows.Forms.PictureBox
    Friend WithEvents ts2 As System.Windows.Forms.PictureBox
    Friend WithEvents ts3 As System.Windows.Forms.PictureBox
    Friend WithEvents ts4 As System.Windows.Forms.PictureBox
    Friend WithEvents ts5 As System.Windows.Forms.PictureBox
    Friend WithEvents ts6 As System.Windows.Forms.PictureBox
    Friend WithEvents ts7 As System.Windows.Forms.PictureBox
    Friend WithEvents ts8 As System.Windows.Forms.PictureBox
    Friend WithEvents ts9 As System.Windows.Forms.PictureBox
    Friend WithEvents ts10 As System.Windows.Forms.PictureBox
    Friend WithEvents ts11 As System.Windows.Forms.PictureBox
    Friend WithEvents ts12 As System.Windows.Forms.PictureBox
    Friend WithEvents ts13 As System.Windows.Forms.PictureBox
    Friend WithEvents ts14 As System.Windows.Forms.PictureBox
    Friend WithEvents ts15 As System.Windows.Forms.PictureBox
    Friend WithEvents ts16 As System.Windows.Forms.PictureBox
    Friend WithEvents ts17 As System.Windows.Forms.PictureBox
    Friend WithEvents ts18 As System.Windows.Forms.PictureBox
    Friend WithEvents ts19 As System.Windows.Forms.PictureBox
    Friend WithEvents ts20 As System.Windows.Forms.PictureBox
    Friend WithEvents ts21 As System.Windows.Forms.PictureBox
    Friend WithEvents ts22 As System.Windows.Forms.PictureBox
    Friend WithEvents ts23 As System.Windows.Forms.PictureBox
    Friend WithEvents ts24 As System.Windows.Forms.PictureBox
    Friend WithEvents ts25 As System.Windows.Forms.PictureBox
    Friend WithEvents ts26 As System.Windows.Forms.PictureBox
    Friend WithEvents ts27 As System.Windows.Forms.PictureBox
    Friend WithEvents ts28 As System.Windows.Forms.PictureBox
    Friend WithEvents ts29 As System.Windows.Forms.PictureBox
    Friend WithEvents ts30 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Declaration order has no effect at run time. ts60 down to ts31, and later ts67 down to ts61,
    ''' are ordinary fields. Which control draws on top depends on the order controls are added to
    ''' the form, not on this list.
    ''' </summary>
    Friend WithEvents ts60 As System.Windows.Forms.PictureBox
    Friend WithEvents ts59 As System.Windows.Forms.PictureBox
    Friend WithEvents ts58 As System.Windows.Forms.PictureBox
    Friend WithEvents ts57 As System.Windows.Forms.PictureBox
    Friend WithEvents ts56 As System.Windows.Forms.PictureBox
    Friend WithEvents ts55 As System.Windows.Forms.PictureBox
    Friend WithEvents ts54 As System.Windows.Forms.PictureBox
    Friend WithEvents ts53 As System.Windows.Forms.PictureBox
    Friend WithEvents ts52 As System.Windows.Forms.PictureBox
    Friend WithEvents ts51 As System.Windows.Forms.PictureBox
    Friend WithEvents ts50 As System.Windows.Forms.PictureBox
    Friend WithEvents ts49 As System.Windows.Forms.PictureBox
    Friend WithEvents ts48 As System.Windows.Forms.PictureBox
    Friend WithEvents ts47 As System.Windows.Forms.PictureBox
    Friend WithEvents ts46 As System.Windows.Forms.PictureBox
    Friend WithEvents ts45 As System.Windows.Forms.PictureBox
    Friend WithEvents ts44 As System.Windows.Forms.PictureBox
    Friend WithEvents ts43 As System.Windows.Forms.PictureBox
    Friend WithEvents ts42 As System.Windows.Forms.PictureBox
    Friend WithEvents ts41 As System.Windows.Forms.PictureBox
    Friend WithEvents ts40 As System.Windows.Forms.PictureBox
    Friend WithEvents ts39 As System.Windows.Forms.PictureBox
    Friend WithEvents ts38 As System.Windows.Forms.PictureBox
    Friend WithEvents ts37 As System.Windows.Forms.PictureBox
    Friend WithEvents ts36 As System.Windows.Forms.PictureBox
    Friend WithEvents ts35 As System.Windows.Forms.PictureBox
    Friend WithEvents ts34 As System.Windows.Forms.PictureBox
    Friend WithEvents ts33 As System.Windows.Forms.PictureBox
    Friend WithEvents ts32 As System.Windows.Forms.PictureBox
    Friend WithEvents ts31 As System.Windows.Forms.PictureBox
    Friend WithEvents ts67 As System.Windows.Forms.PictureBox
    Friend WithEvents ts66 As System.Windows.Forms.PictureBox
    Friend WithEvents ts65 As System.Windows.Forms.PictureBox
    Friend WithEvents ts64 As System.Windows.Forms.PictureBox
    Friend WithEvents ts63 As System.Windows.Forms.PictureBox
    Friend WithEvents ts62 As System.Windows.Forms.PictureBox
    Friend WithEvents ts61 As System.Windows.Forms.PictureBox
    Friend WithEvents sel1 As System.Windows.Forms.PictureBox
    Friend WithEvents st As System.Windows.Forms.Label
    Friend WithEvents goukei As System.Windows.Forms.Label
    Friend WithEvents mankei As System.Windows.Forms.Label
    Friend WithEvents rou1 As System.Windows.Forms.Label
    Friend WithEvents rou2 As System.Windows.Forms.Label
    Friend WithEvents rou3 As System.Windows.Forms.Label
    Friend WithEvents rou4 As System.Windows.Forms.Label
    Friend WithEvents goukei2 As System.Windows.Forms.Label
    Friend WithEvents tna1 As System.Windows.Forms.Label
    Friend WithEvents tna2 As System.Windows.Forms.Label
    Friend WithEvents tna3 As System.Windows.Forms.Label
    Friend WithEvents setu As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' There are 67 buttons, n1 to n67, the same count as the ts1 to ts67 pictures above.
    ''' </summary>
    Friend WithEvents n1 As System.Windows.Forms.Button
    Friend WithEvents n2 As System.Windows.Forms.Button
    Friend WithEvents n3 As System.Windows.Forms.Button
    Friend WithEvents b2 As System.Windows.Forms.PictureBox
    Friend WithEvents b3 As System.Windows.Forms.PictureBox
    Friend WithEvents b4 As System.Windows.Forms.PictureBox
    Friend WithEvents b5 As System.Windows.Forms.PictureBox
    Friend WithEvents b6 As System.Windows.Forms.PictureBox
    Friend WithEvents b7 As System.Windows.Forms.PictureBox
    Friend WithEvents b8 As System.Windows.Forms.PictureBox
    Friend WithEvents b9 As System.Windows.Forms.PictureBox
    Friend WithEvents b10 As System.Windows.Forms.PictureBox
    Friend WithEvents b11 As System.Windows.Forms.PictureBox
    Friend WithEvents b12 As System.Windows.Forms.PictureBox
    Friend WithEvents b13 As System.Windows.Forms.PictureBox
    Friend WithEvents b14 As System.Windows.Forms.PictureBox
    Friend WithEvents b15 As System.Windows.Forms.PictureBox
    Friend WithEvents b16 As System.Windows.Forms.PictureBox
    Friend WithEvents b17 As System.Windows.Forms.PictureBox
    Friend WithEvents b18 As System.Windows.Forms.PictureBox
    Friend WithEvents b19 As System.Windows.Forms.PictureBox
    Friend WithEvents b20 As System.Windows.Forms.PictureBox
    Friend WithEvents b21 As System.Windows.Forms.PictureBox
    Friend WithEvents b22 As System.Windows.Forms.PictureBox
    Friend WithEvents b23 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' This is k6 of the k1 to k22 set, declared out of sequence. Its place in the list changes
    ''' nothing.
    ''' </summary>
    Friend WithEvents k6 As System.Windows.Forms.PictureBox
    Friend WithEvents erabu2 As System.Windows.Forms.Label
    Friend WithEvents yonde As System.Windows.Forms.Label

    'サウンド
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer
End Class
