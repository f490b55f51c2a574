<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class suisuihashi
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(suisuihashi))
        Me.waku1 = New System.Windows.Forms.Label()
        Me.waku3 = New System.Windows.Forms.Label()
        Me.waku2 = New System.Windows.Forms.Label()
        Me.waku4 = New System.Windows.Forms.Label()
        Me.hashi1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.mas1 = New System.Windows.Forms.Label()
        Me.mas2 = New System.Windows.Forms.Label()
        Me.tome = New System.Windows.Forms.Button()
        Me.ban = New System.Windows.Forms.Label()
        Me.ten = New System.Windows.Forms.Timer(Me.components)
        Me.hashi2 = New System.Windows.Forms.Label()
        Me.awa = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.jp1 = New System.Windows.Forms.Timer(Me.components)
        Me.jp2 = New System.Windows.Forms.Timer(Me.components)
        Me.jp3 = New System.Windows.Forms.Timer(Me.components)
        Me.st = New System.Windows.Forms.Button()
        Me.hashi3 = New System.Windows.Forms.Label()
        Me.hashi4 = New System.Windows.Forms.Label()
        Me.hashi5 = New System.Windows.Forms.Label()
        Me.hashi6 = New System.Windows.Forms.Label()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.muT = New System.Windows.Forms.Timer(Me.components)
        Me.kieT = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer51 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer52 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.edT = New System.Windows.Forms.Timer(Me.components)
        Me.dai = New System.Windows.Forms.Timer(Me.components)
        Me.ten2 = New System.Windows.Forms.Timer(Me.components)
        Me.aso = New System.Windows.Forms.Label()
        Me.se = New System.Windows.Forms.Label()
        Me.re = New System.Windows.Forms.Button()
        Me.dai1 = New System.Windows.Forms.Label()
        Me.dai2 = New System.Windows.Forms.Label()
        Me.ha6 = New System.Windows.Forms.PictureBox()
        Me.ha5 = New System.Windows.Forms.PictureBox()
        Me.ha4 = New System.Windows.Forms.PictureBox()
        Me.ha3 = New System.Windows.Forms.PictureBox()
        Me.ha2 = New System.Windows.Forms.PictureBox()
        Me.ha1 = New System.Windows.Forms.PictureBox()
        Me.kabe1 = New System.Windows.Forms.PictureBox()
        Me.ari = New System.Windows.Forms.PictureBox()
        Me.f2 = New System.Windows.Forms.PictureBox()
        Me.f1 = New System.Windows.Forms.PictureBox()
        Me.s8 = New System.Windows.Forms.PictureBox()
        Me.sc1 = New System.Windows.Forms.PictureBox()
        Me.sc2 = New System.Windows.Forms.PictureBox()
        Me.j6 = New System.Windows.Forms.PictureBox()
        Me.j5 = New System.Windows.Forms.PictureBox()
        Me.j4 = New System.Windows.Forms.PictureBox()
        Me.j3 = New System.Windows.Forms.PictureBox()
        Me.j2 = New System.Windows.Forms.PictureBox()
        Me.s7 = New System.Windows.Forms.PictureBox()
        Me.s6 = New System.Windows.Forms.PictureBox()
        Me.s5 = New System.Windows.Forms.PictureBox()
        Me.s4 = New System.Windows.Forms.PictureBox()
        Me.s3 = New System.Windows.Forms.PictureBox()
        Me.s2 = New System.Windows.Forms.PictureBox()
        Me.j1 = New System.Windows.Forms.PictureBox()
        Me.s1 = New System.Windows.Forms.PictureBox()
        Me.kabe2 = New System.Windows.Forms.PictureBox()
        CType(Me.ha6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ha5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ha4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ha3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ha2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ha1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kabe1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.j6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.j5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.j4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.j3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.j2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.j1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kabe2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'waku1
        '
        Me.waku1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.waku1.Location = New System.Drawing.Point(134, 115)
        Me.waku1.Name = "waku1"
        Me.waku1.Size = New System.Drawing.Size(811, 19)
        Me.waku1.TabIndex = 0
        '
        'waku3
        '
        Me.waku3.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.waku3.Location = New System.Drawing.Point(134, 651)
        Me.waku3.Name = "waku3"
        Me.waku3.Size = New System.Drawing.Size(811, 18)
        Me.waku3.TabIndex = 1
        '
        'waku2
        '
        Me.waku2.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.waku2.Location = New System.Drawing.Point(134, 116)
        Me.waku2.Name = "waku2"
        Me.waku2.Size = New System.Drawing.Size(19, 535)
        Me.waku2.TabIndex = 2
        '
        'waku4
        '
        Me.waku4.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.waku4.Location = New System.Drawing.Point(926, 115)
        Me.waku4.Name = "waku4"
        Me.waku4.Size = New System.Drawing.Size(19, 536)
        Me.waku4.TabIndex = 3
        '
        'hashi1
        '
        Me.hashi1.BackColor = System.Drawing.Color.Green
        Me.hashi1.Location = New System.Drawing.Point(154, -219)
        Me.hashi1.Name = "hashi1"
        Me.hashi1.Size = New System.Drawing.Size(129, 350)
        Me.hashi1.TabIndex = 12
        Me.hashi1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'mas1
        '
        Me.mas1.BackColor = System.Drawing.Color.Transparent
        Me.mas1.Location = New System.Drawing.Point(152, -23)
        Me.mas1.Name = "mas1"
        Me.mas1.Size = New System.Drawing.Size(775, 155)
        Me.mas1.TabIndex = 13
        '
        'mas2
        '
        Me.mas2.BackColor = System.Drawing.Color.Transparent
        Me.mas2.Location = New System.Drawing.Point(134, 651)
        Me.mas2.Name = "mas2"
        Me.mas2.Size = New System.Drawing.Size(811, 79)
        Me.mas2.TabIndex = 14
        '
        'tome
        '
        Me.tome.BackColor = System.Drawing.Color.SkyBlue
        Me.tome.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tome.Location = New System.Drawing.Point(965, 194)
        Me.tome.Name = "tome"
        Me.tome.Size = New System.Drawing.Size(117, 55)
        Me.tome.TabIndex = 2
        Me.tome.Text = "ストップ"
        Me.tome.UseVisualStyleBackColor = False
        Me.tome.Visible = False
        '
        'ban
        '
        Me.ban.BackColor = System.Drawing.Color.Silver
        Me.ban.Location = New System.Drawing.Point(1017, 466)
        Me.ban.Name = "ban"
        Me.ban.Size = New System.Drawing.Size(41, 29)
        Me.ban.TabIndex = 17
        Me.ban.Text = "1"
        Me.ban.Visible = False
        '
        'ten
        '
        Me.ten.Interval = 200
        '
        'hashi2
        '
        Me.hashi2.BackColor = System.Drawing.Color.Green
        Me.hashi2.Location = New System.Drawing.Point(283, -119)
        Me.hashi2.Name = "hashi2"
        Me.hashi2.Size = New System.Drawing.Size(129, 250)
        Me.hashi2.TabIndex = 18
        Me.hashi2.Visible = False
        '
        'awa
        '
        Me.awa.Interval = 500
        '
        'Timer2
        '
        Me.Timer2.Interval = 10
        '
        'jp1
        '
        '
        'jp2
        '
        Me.jp2.Interval = 300
        '
        'jp3
        '
        Me.jp3.Interval = 1500
        '
        'st
        '
        Me.st.BackColor = System.Drawing.Color.MintCream
        Me.st.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.st.Location = New System.Drawing.Point(965, 196)
        Me.st.Name = "st"
        Me.st.Size = New System.Drawing.Size(117, 55)
        Me.st.TabIndex = 1
        Me.st.Text = "スタート"
        Me.st.UseVisualStyleBackColor = False
        '
        'hashi3
        '
        Me.hashi3.BackColor = System.Drawing.Color.Green
        Me.hashi3.Location = New System.Drawing.Point(411, 622)
        Me.hashi3.Name = "hashi3"
        Me.hashi3.Size = New System.Drawing.Size(129, 150)
        Me.hashi3.TabIndex = 32
        Me.hashi3.Visible = False
        '
        'hashi4
        '
        Me.hashi4.BackColor = System.Drawing.Color.Green
        Me.hashi4.Location = New System.Drawing.Point(540, -50)
        Me.hashi4.Name = "hashi4"
        Me.hashi4.Size = New System.Drawing.Size(129, 184)
        Me.hashi4.TabIndex = 33
        Me.hashi4.Visible = False
        '
        'hashi5
        '
        Me.hashi5.BackColor = System.Drawing.Color.Green
        Me.hashi5.Location = New System.Drawing.Point(669, 45)
        Me.hashi5.Name = "hashi5"
        Me.hashi5.Size = New System.Drawing.Size(129, 88)
        Me.hashi5.TabIndex = 34
        Me.hashi5.Visible = False
        '
        'hashi6
        '
        Me.hashi6.BackColor = System.Drawing.Color.Green
        Me.hashi6.Location = New System.Drawing.Point(798, 91)
        Me.hashi6.Name = "hashi6"
        Me.hashi6.Size = New System.Drawing.Size(129, 42)
        Me.hashi6.TabIndex = 35
        Me.hashi6.Visible = False
        '
        'Timer3
        '
        Me.Timer3.Interval = 10
        '
        'muT
        '
        Me.muT.Interval = 160000
        '
        'kieT
        '
        Me.kieT.Interval = 300
        '
        'Timer4
        '
        '
        'Timer51
        '
        Me.Timer51.Interval = 10
        '
        'Timer52
        '
        Me.Timer52.Interval = 10
        '
        'Timer6
        '
        Me.Timer6.Interval = 10
        '
        'edT
        '
        Me.edT.Interval = 30
        '
        'dai
        '
        '
        'ten2
        '
        Me.ten2.Interval = 500
        '
        'aso
        '
        Me.aso.AutoSize = True
        Me.aso.BackColor = System.Drawing.Color.Transparent
        Me.aso.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.aso.ForeColor = System.Drawing.Color.MediumBlue
        Me.aso.Location = New System.Drawing.Point(290, 192)
        Me.aso.Name = "aso"
        Me.aso.Size = New System.Drawing.Size(239, 33)
        Me.aso.TabIndex = 41
        Me.aso.Text = "あそんでくれて"
        Me.aso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aso.Visible = False
        '
        'se
        '
        Me.se.BackColor = System.Drawing.Color.Transparent
        Me.se.Font = New System.Drawing.Font("HGS創英角ﾎﾟｯﾌﾟ体", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.se.ForeColor = System.Drawing.Color.DeepPink
        Me.se.Location = New System.Drawing.Point(250, 188)
        Me.se.Name = "se"
        Me.se.Size = New System.Drawing.Size(589, 252)
        Me.se.TabIndex = 43
        Me.se.Text = "橋を完成させて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "妹のスイスイちゃんを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "迎えにいこう"
        Me.se.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        're
        '
        Me.re.BackColor = System.Drawing.Color.Tomato
        Me.re.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.re.Location = New System.Drawing.Point(965, 196)
        Me.re.Name = "re"
        Me.re.Size = New System.Drawing.Size(117, 55)
        Me.re.TabIndex = 3
        Me.re.Text = "もう一回"
        Me.re.UseVisualStyleBackColor = False
        Me.re.Visible = False
        '
        'dai1
        '
        Me.dai1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.dai1.Location = New System.Drawing.Point(-4, 90)
        Me.dai1.Name = "dai1"
        Me.dai1.Size = New System.Drawing.Size(157, 26)
        Me.dai1.TabIndex = 44
        '
        'dai2
        '
        Me.dai2.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.dai2.Location = New System.Drawing.Point(926, 89)
        Me.dai2.Name = "dai2"
        Me.dai2.Size = New System.Drawing.Size(181, 26)
        Me.dai2.TabIndex = 45
        '
        'ha6
        '
        Me.ha6.Image = Global.suisuihashi.My.Resources.Resources.hasi
        Me.ha6.Location = New System.Drawing.Point(788, 90)
        Me.ha6.Name = "ha6"
        Me.ha6.Size = New System.Drawing.Size(137, 25)
        Me.ha6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ha6.TabIndex = 11
        Me.ha6.TabStop = False
        Me.ha6.Visible = False
        '
        'ha5
        '
        Me.ha5.Image = Global.suisuihashi.My.Resources.Resources.hasi
        Me.ha5.Location = New System.Drawing.Point(654, 90)
        Me.ha5.Name = "ha5"
        Me.ha5.Size = New System.Drawing.Size(137, 25)
        Me.ha5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ha5.TabIndex = 10
        Me.ha5.TabStop = False
        Me.ha5.Visible = False
        '
        'ha4
        '
        Me.ha4.Image = Global.suisuihashi.My.Resources.Resources.hasi
        Me.ha4.Location = New System.Drawing.Point(525, 90)
        Me.ha4.Name = "ha4"
        Me.ha4.Size = New System.Drawing.Size(137, 25)
        Me.ha4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ha4.TabIndex = 9
        Me.ha4.TabStop = False
        Me.ha4.Visible = False
        '
        'ha3
        '
        Me.ha3.Image = Global.suisuihashi.My.Resources.Resources.hasi
        Me.ha3.Location = New System.Drawing.Point(402, 90)
        Me.ha3.Name = "ha3"
        Me.ha3.Size = New System.Drawing.Size(137, 25)
        Me.ha3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ha3.TabIndex = 8
        Me.ha3.TabStop = False
        Me.ha3.Visible = False
        '
        'ha2
        '
        Me.ha2.Image = Global.suisuihashi.My.Resources.Resources.hasi
        Me.ha2.Location = New System.Drawing.Point(279, 90)
        Me.ha2.Name = "ha2"
        Me.ha2.Size = New System.Drawing.Size(137, 25)
        Me.ha2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ha2.TabIndex = 7
        Me.ha2.TabStop = False
        Me.ha2.Visible = False
        '
        'ha1
        '
        Me.ha1.Image = Global.suisuihashi.My.Resources.Resources.hasi
        Me.ha1.Location = New System.Drawing.Point(153, 90)
        Me.ha1.Name = "ha1"
        Me.ha1.Size = New System.Drawing.Size(137, 25)
        Me.ha1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ha1.TabIndex = 6
        Me.ha1.TabStop = False
        Me.ha1.Visible = False
        '
        'kabe1
        '
        Me.kabe1.Image = Global.suisuihashi.My.Resources.Resources.kabe
        Me.kabe1.Location = New System.Drawing.Point(-2, 115)
        Me.kabe1.Name = "kabe1"
        Me.kabe1.Size = New System.Drawing.Size(139, 554)
        Me.kabe1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kabe1.TabIndex = 46
        Me.kabe1.TabStop = False
        '
        'ari
        '
        Me.ari.Image = Global.suisuihashi.My.Resources.Resources.arigato
        Me.ari.Location = New System.Drawing.Point(539, 188)
        Me.ari.Name = "ari"
        Me.ari.Size = New System.Drawing.Size(221, 50)
        Me.ari.TabIndex = 42
        Me.ari.TabStop = False
        Me.ari.Visible = False
        '
        'f2
        '
        Me.f2.Image = Global.suisuihashi.My.Resources.Resources.suisuichan
        Me.f2.Location = New System.Drawing.Point(654, 390)
        Me.f2.Name = "f2"
        Me.f2.Size = New System.Drawing.Size(44, 10)
        Me.f2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.f2.TabIndex = 40
        Me.f2.TabStop = False
        Me.f2.Visible = False
        '
        'f1
        '
        Me.f1.Image = Global.suisuihashi.My.Resources.Resources.s4
        Me.f1.Location = New System.Drawing.Point(365, 390)
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(10, 10)
        Me.f1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.f1.TabIndex = 39
        Me.f1.TabStop = False
        Me.f1.Visible = False
        '
        's8
        '
        Me.s8.Image = Global.suisuihashi.My.Resources.Resources.s3
        Me.s8.Location = New System.Drawing.Point(823, 12)
        Me.s8.Name = "s8"
        Me.s8.Size = New System.Drawing.Size(80, 80)
        Me.s8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.s8.TabIndex = 38
        Me.s8.TabStop = False
        Me.s8.Visible = False
        '
        'sc1
        '
        Me.sc1.Image = Global.suisuihashi.My.Resources.Resources.suisuichan
        Me.sc1.Location = New System.Drawing.Point(913, 12)
        Me.sc1.Name = "sc1"
        Me.sc1.Size = New System.Drawing.Size(97, 80)
        Me.sc1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.sc1.TabIndex = 30
        Me.sc1.TabStop = False
        '
        'sc2
        '
        Me.sc2.Image = Global.suisuihashi.My.Resources.Resources.suisuichan2
        Me.sc2.Location = New System.Drawing.Point(913, 12)
        Me.sc2.Name = "sc2"
        Me.sc2.Size = New System.Drawing.Size(97, 80)
        Me.sc2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.sc2.TabIndex = 31
        Me.sc2.TabStop = False
        '
        'j6
        '
        Me.j6.Image = Global.suisuihashi.My.Resources.Resources.s2
        Me.j6.Location = New System.Drawing.Point(745, -3)
        Me.j6.Name = "j6"
        Me.j6.Size = New System.Drawing.Size(80, 80)
        Me.j6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.j6.TabIndex = 29
        Me.j6.TabStop = False
        Me.j6.Visible = False
        '
        'j5
        '
        Me.j5.Image = Global.suisuihashi.My.Resources.Resources.s2
        Me.j5.Location = New System.Drawing.Point(618, -3)
        Me.j5.Name = "j5"
        Me.j5.Size = New System.Drawing.Size(80, 80)
        Me.j5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.j5.TabIndex = 28
        Me.j5.TabStop = False
        Me.j5.Visible = False
        '
        'j4
        '
        Me.j4.Image = Global.suisuihashi.My.Resources.Resources.s2
        Me.j4.Location = New System.Drawing.Point(490, -3)
        Me.j4.Name = "j4"
        Me.j4.Size = New System.Drawing.Size(80, 80)
        Me.j4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.j4.TabIndex = 27
        Me.j4.TabStop = False
        Me.j4.Visible = False
        '
        'j3
        '
        Me.j3.Image = Global.suisuihashi.My.Resources.Resources.s2
        Me.j3.Location = New System.Drawing.Point(365, -3)
        Me.j3.Name = "j3"
        Me.j3.Size = New System.Drawing.Size(80, 80)
        Me.j3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.j3.TabIndex = 26
        Me.j3.TabStop = False
        Me.j3.Visible = False
        '
        'j2
        '
        Me.j2.Image = Global.suisuihashi.My.Resources.Resources.s2
        Me.j2.Location = New System.Drawing.Point(238, -3)
        Me.j2.Name = "j2"
        Me.j2.Size = New System.Drawing.Size(80, 80)
        Me.j2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.j2.TabIndex = 25
        Me.j2.TabStop = False
        Me.j2.Visible = False
        '
        's7
        '
        Me.s7.Image = Global.suisuihashi.My.Resources.Resources.s1
        Me.s7.Location = New System.Drawing.Point(823, 12)
        Me.s7.Name = "s7"
        Me.s7.Size = New System.Drawing.Size(80, 80)
        Me.s7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.s7.TabIndex = 24
        Me.s7.TabStop = False
        Me.s7.Visible = False
        '
        's6
        '
        Me.s6.Image = Global.suisuihashi.My.Resources.Resources.s1
        Me.s6.Location = New System.Drawing.Point(679, 12)
        Me.s6.Name = "s6"
        Me.s6.Size = New System.Drawing.Size(80, 80)
        Me.s6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.s6.TabIndex = 23
        Me.s6.TabStop = False
        Me.s6.Visible = False
        '
        's5
        '
        Me.s5.Image = Global.suisuihashi.My.Resources.Resources.s1
        Me.s5.Location = New System.Drawing.Point(554, 12)
        Me.s5.Name = "s5"
        Me.s5.Size = New System.Drawing.Size(80, 80)
        Me.s5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.s5.TabIndex = 22
        Me.s5.TabStop = False
        Me.s5.Visible = False
        '
        's4
        '
        Me.s4.Image = Global.suisuihashi.My.Resources.Resources.s1
        Me.s4.Location = New System.Drawing.Point(422, 12)
        Me.s4.Name = "s4"
        Me.s4.Size = New System.Drawing.Size(80, 80)
        Me.s4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.s4.TabIndex = 21
        Me.s4.TabStop = False
        Me.s4.Visible = False
        '
        's3
        '
        Me.s3.Image = Global.suisuihashi.My.Resources.Resources.s1
        Me.s3.Location = New System.Drawing.Point(296, 12)
        Me.s3.Name = "s3"
        Me.s3.Size = New System.Drawing.Size(80, 80)
        Me.s3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.s3.TabIndex = 20
        Me.s3.TabStop = False
        Me.s3.Visible = False
        '
        's2
        '
        Me.s2.Image = Global.suisuihashi.My.Resources.Resources.s1
        Me.s2.Location = New System.Drawing.Point(180, 12)
        Me.s2.Name = "s2"
        Me.s2.Size = New System.Drawing.Size(80, 80)
        Me.s2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.s2.TabIndex = 19
        Me.s2.TabStop = False
        Me.s2.Visible = False
        '
        'j1
        '
        Me.j1.Image = Global.suisuihashi.My.Resources.Resources.s2
        Me.j1.Location = New System.Drawing.Point(105, -3)
        Me.j1.Name = "j1"
        Me.j1.Size = New System.Drawing.Size(80, 80)
        Me.j1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.j1.TabIndex = 5
        Me.j1.TabStop = False
        Me.j1.Visible = False
        '
        's1
        '
        Me.s1.Image = Global.suisuihashi.My.Resources.Resources.s1
        Me.s1.Location = New System.Drawing.Point(30, 12)
        Me.s1.Name = "s1"
        Me.s1.Size = New System.Drawing.Size(80, 80)
        Me.s1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.s1.TabIndex = 4
        Me.s1.TabStop = False
        '
        'kabe2
        '
        Me.kabe2.Image = Global.suisuihashi.My.Resources.Resources.kabe
        Me.kabe2.Location = New System.Drawing.Point(943, 115)
        Me.kabe2.Name = "kabe2"
        Me.kabe2.Size = New System.Drawing.Size(164, 554)
        Me.kabe2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.kabe2.TabIndex = 47
        Me.kabe2.TabStop = False
        '
        'suisuihashi
        '
        Me.AcceptButton = Me.st
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1106, 702)
        Me.Controls.Add(Me.waku3)
        Me.Controls.Add(Me.ha6)
        Me.Controls.Add(Me.ha5)
        Me.Controls.Add(Me.ha4)
        Me.Controls.Add(Me.ha3)
        Me.Controls.Add(Me.ha2)
        Me.Controls.Add(Me.ha1)
        Me.Controls.Add(Me.waku4)
        Me.Controls.Add(Me.waku2)
        Me.Controls.Add(Me.kabe1)
        Me.Controls.Add(Me.dai2)
        Me.Controls.Add(Me.dai1)
        Me.Controls.Add(Me.se)
        Me.Controls.Add(Me.ari)
        Me.Controls.Add(Me.aso)
        Me.Controls.Add(Me.f2)
        Me.Controls.Add(Me.f1)
        Me.Controls.Add(Me.s8)
        Me.Controls.Add(Me.waku1)
        Me.Controls.Add(Me.sc1)
        Me.Controls.Add(Me.sc2)
        Me.Controls.Add(Me.j6)
        Me.Controls.Add(Me.j5)
        Me.Controls.Add(Me.j4)
        Me.Controls.Add(Me.j3)
        Me.Controls.Add(Me.j2)
        Me.Controls.Add(Me.s7)
        Me.Controls.Add(Me.s6)
        Me.Controls.Add(Me.s5)
        Me.Controls.Add(Me.s4)
        Me.Controls.Add(Me.s3)
        Me.Controls.Add(Me.s2)
        Me.Controls.Add(Me.ban)
        Me.Controls.Add(Me.j1)
        Me.Controls.Add(Me.s1)
        Me.Controls.Add(Me.mas1)
        Me.Controls.Add(Me.mas2)
        Me.Controls.Add(Me.hashi4)
        Me.Controls.Add(Me.hashi5)
        Me.Controls.Add(Me.hashi6)
        Me.Controls.Add(Me.hashi3)
        Me.Controls.Add(Me.hashi2)
        Me.Controls.Add(Me.hashi1)
        Me.Controls.Add(Me.st)
        Me.Controls.Add(Me.tome)
        Me.Controls.Add(Me.re)
        Me.Controls.Add(Me.kabe2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "suisuihashi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "suisuihashi"
        CType(Me.ha6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ha5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ha4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ha3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ha2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ha1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kabe1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.j6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.j5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.j4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.j3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.j2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.j1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kabe2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents waku1 As System.Windows.Forms.Label
    Friend WithEvents waku3 As System.Windows.Forms.Label
    Friend WithEvents waku2 As System.Windows.Forms.Label
    Friend WithEvents waku4 As System.Windows.Forms.Label
    Friend WithEvents s1 As System.Windows.Forms.PictureBox
    Friend WithEvents j1 As System.Windows.Forms.PictureBox
    Friend WithEvents ha1 As System.Windows.Forms.PictureBox
    Friend WithEvents ha2 As System.Windows.Forms.PictureBox
    Friend WithEvents ha3 As System.Windows.Forms.PictureBox
    Friend WithEvents ha4 As System.Windows.Forms.PictureBox
    Friend WithEvents ha5 As System.Windows.Forms.PictureBox
    Friend WithEvents ha6 As System.Windows.Forms.PictureBox
    Friend WithEvents hashi1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents mas1 As System.Windows.Forms.Label
    Friend WithEvents mas2 As System.Windows.Forms.Label
    Friend WithEvents tome As System.Windows.Forms.Button
    Friend WithEvents ban As System.Windows.Forms.Label
    Friend WithEvents ten As System.Windows.Forms.Timer
    Friend WithEvents hashi2 As System.Windows.Forms.Label
    Friend WithEvents awa As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents s2 As System.Windows.Forms.PictureBox
    Friend WithEvents s3 As System.Windows.Forms.PictureBox
    Friend WithEvents s4 As System.Windows.Forms.PictureBox
    Friend WithEvents s5 As System.Windows.Forms.PictureBox
    Friend WithEvents s6 As System.Windows.Forms.PictureBox
    Friend WithEvents s7 As System.Windows.Forms.PictureBox
    Friend WithEvents j2 As System.Windows.Forms.PictureBox
    Friend WithEvents j3 As System.Windows.Forms.PictureBox
    Friend WithEvents j4 As System.Windows.Forms.PictureBox
    Friend WithEvents j5 As System.Windows.Forms.PictureBox
    Friend WithEvents j6 As System.Windows.Forms.PictureBox
    Friend WithEvents jp1 As System.Windows.Forms.Timer
    Friend WithEvents jp2 As System.Windows.Forms.Timer
    Friend WithEvents jp3 As System.Windows.Forms.Timer
    Friend WithEvents sc1 As System.Windows.Forms.PictureBox
    Friend WithEvents sc2 As System.Windows.Forms.PictureBox
    Friend WithEvents st As System.Windows.Forms.Button
    Friend WithEvents hashi3 As System.Windows.Forms.Label
    Friend WithEvents hashi4 As System.Windows.Forms.Label
    Friend WithEvents hashi5 As System.Windows.Forms.Label
    Friend WithEvents hashi6 As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents muT As System.Windows.Forms.Timer
    Friend WithEvents kieT As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer51 As System.Windows.Forms.Timer
    Friend WithEvents Timer52 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents s8 As System.Windows.Forms.PictureBox
    Friend WithEvents edT As System.Windows.Forms.Timer
    Friend WithEvents f1 As System.Windows.Forms.PictureBox
    Friend WithEvents f2 As System.Windows.Forms.PictureBox
    Friend WithEvents dai As System.Windows.Forms.Timer
    Friend WithEvents ten2 As System.Windows.Forms.Timer
    Friend WithEvents aso As System.Windows.Forms.Label
    Friend WithEvents ari As System.Windows.Forms.PictureBox
    Friend WithEvents se As System.Windows.Forms.Label
    Friend WithEvents re As System.Windows.Forms.Button
    Friend WithEvents dai1 As System.Windows.Forms.Label
    Friend WithEvents dai2 As System.Windows.Forms.Label
    Friend WithEvents kabe1 As System.Windows.Forms.PictureBox
    Friend WithEvents kabe2 As System.Windows.Forms.PictureBox

End Class
