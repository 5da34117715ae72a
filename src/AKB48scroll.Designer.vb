<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AKB48scroll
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AKB48scroll))
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.a1 = New System.Windows.Forms.PictureBox()
        Me.a2 = New System.Windows.Forms.PictureBox()
        Me.a3 = New System.Windows.Forms.PictureBox()
        Me.a4 = New System.Windows.Forms.PictureBox()
        Me.a5 = New System.Windows.Forms.PictureBox()
        Me.a6 = New System.Windows.Forms.PictureBox()
        Me.a7 = New System.Windows.Forms.PictureBox()
        Me.a8 = New System.Windows.Forms.PictureBox()
        Me.a9 = New System.Windows.Forms.PictureBox()
        Me.a10 = New System.Windows.Forms.PictureBox()
        Me.a11 = New System.Windows.Forms.PictureBox()
        Me.a12 = New System.Windows.Forms.PictureBox()
        Me.a13 = New System.Windows.Forms.PictureBox()
        Me.a14 = New System.Windows.Forms.PictureBox()
        Me.a15 = New System.Windows.Forms.PictureBox()
        Me.a16 = New System.Windows.Forms.PictureBox()
        Me.a17 = New System.Windows.Forms.PictureBox()
        Me.a18 = New System.Windows.Forms.PictureBox()
        Me.a19 = New System.Windows.Forms.PictureBox()
        Me.a20 = New System.Windows.Forms.PictureBox()
        Me.a21 = New System.Windows.Forms.PictureBox()
        Me.a22 = New System.Windows.Forms.PictureBox()
        Me.a23 = New System.Windows.Forms.PictureBox()
        Me.a24 = New System.Windows.Forms.PictureBox()
        Me.a25 = New System.Windows.Forms.PictureBox()
        Me.a26 = New System.Windows.Forms.PictureBox()
        Me.a27 = New System.Windows.Forms.PictureBox()
        Me.a29 = New System.Windows.Forms.PictureBox()
        Me.a30 = New System.Windows.Forms.PictureBox()
        Me.a31 = New System.Windows.Forms.PictureBox()
        Me.a32 = New System.Windows.Forms.PictureBox()
        Me.a33 = New System.Windows.Forms.PictureBox()
        Me.a34 = New System.Windows.Forms.PictureBox()
        Me.a35 = New System.Windows.Forms.PictureBox()
        Me.a36 = New System.Windows.Forms.PictureBox()
        Me.a37 = New System.Windows.Forms.PictureBox()
        Me.a38 = New System.Windows.Forms.PictureBox()
        Me.a39 = New System.Windows.Forms.PictureBox()
        Me.a40 = New System.Windows.Forms.PictureBox()
        Me.a41 = New System.Windows.Forms.PictureBox()
        Me.a42 = New System.Windows.Forms.PictureBox()
        Me.a43 = New System.Windows.Forms.PictureBox()
        Me.a44 = New System.Windows.Forms.PictureBox()
        Me.a45 = New System.Windows.Forms.PictureBox()
        Me.a46 = New System.Windows.Forms.PictureBox()
        Me.a47 = New System.Windows.Forms.PictureBox()
        Me.a48 = New System.Windows.Forms.PictureBox()
        Me.a49 = New System.Windows.Forms.PictureBox()
        Me.a50 = New System.Windows.Forms.PictureBox()
        Me.a51 = New System.Windows.Forms.PictureBox()
        Me.a52 = New System.Windows.Forms.PictureBox()
        Me.a53 = New System.Windows.Forms.PictureBox()
        Me.a54 = New System.Windows.Forms.PictureBox()
        Me.a55 = New System.Windows.Forms.PictureBox()
        Me.a56 = New System.Windows.Forms.PictureBox()
        Me.a57 = New System.Windows.Forms.PictureBox()
        Me.a58 = New System.Windows.Forms.PictureBox()
        Me.a59 = New System.Windows.Forms.PictureBox()
        Me.a60 = New System.Windows.Forms.PictureBox()
        Me.a61 = New System.Windows.Forms.PictureBox()
        Me.a62 = New System.Windows.Forms.PictureBox()
        Me.a63 = New System.Windows.Forms.PictureBox()
        Me.a64 = New System.Windows.Forms.PictureBox()
        Me.a65 = New System.Windows.Forms.PictureBox()
        Me.a66 = New System.Windows.Forms.PictureBox()
        Me.a67 = New System.Windows.Forms.PictureBox()
        Me.a28 = New System.Windows.Forms.PictureBox()
        Me.yonde = New System.Windows.Forms.Label()
        Me.p1 = New System.Windows.Forms.PictureBox()
        Me.muna = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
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
        CType(Me.a23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.DarkViolet
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 83)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel1.TabIndex = 250
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "HomePage1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(141, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 16)
        Me.Label3.TabIndex = 251
        Me.Label3.Text = "Reset"
        '
        'a1
        '
        Me.a1.BackColor = System.Drawing.Color.White
        Me.a1.BackgroundImage = My.Resources.Resources.izuta
        Me.a1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a1.Location = New System.Drawing.Point(2, 377)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(24, 24)
        Me.a1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a1.TabIndex = 256
        Me.a1.TabStop = False
        Me.a1.Tag = "1"
        Me.a1.Visible = False
        '
        'a2
        '
        Me.a2.BackColor = System.Drawing.Color.White
        Me.a2.BackgroundImage = My.Resources.Resources.iriyama
        Me.a2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a2.Location = New System.Drawing.Point(16, 377)
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(24, 24)
        Me.a2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a2.TabIndex = 257
        Me.a2.TabStop = False
        Me.a2.Tag = "2"
        Me.a2.Visible = False
        '
        'a3
        '
        Me.a3.BackColor = System.Drawing.Color.White
        Me.a3.BackgroundImage = My.Resources.Resources.iwata
        Me.a3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a3.Location = New System.Drawing.Point(26, 377)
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
        Me.a4.Location = New System.Drawing.Point(38, 377)
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(24, 24)
        Me.a4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a4.TabIndex = 259
        Me.a4.TabStop = False
        Me.a4.Tag = "4"
        Me.a4.Visible = False
        '
        'a5
        '
        Me.a5.BackColor = System.Drawing.Color.White
        Me.a5.BackgroundImage = My.Resources.Resources.kawanisi
        Me.a5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a5.Location = New System.Drawing.Point(50, 377)
        Me.a5.Name = "a5"
        Me.a5.Size = New System.Drawing.Size(24, 24)
        Me.a5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a5.TabIndex = 260
        Me.a5.TabStop = False
        Me.a5.Tag = "5"
        Me.a5.Visible = False
        '
        'a6
        '
        Me.a6.BackColor = System.Drawing.Color.White
        Me.a6.BackgroundImage = My.Resources.Resources.kawaei
        Me.a6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a6.Location = New System.Drawing.Point(64, 377)
        Me.a6.Name = "a6"
        Me.a6.Size = New System.Drawing.Size(24, 24)
        Me.a6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a6.TabIndex = 261
        Me.a6.TabStop = False
        Me.a6.Tag = "6"
        Me.a6.Visible = False
        '
        'a7
        '
        Me.a7.BackColor = System.Drawing.Color.White
        Me.a7.BackgroundImage = My.Resources.Resources.kikuchi
        Me.a7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a7.Location = New System.Drawing.Point(80, 377)
        Me.a7.Name = "a7"
        Me.a7.Size = New System.Drawing.Size(24, 24)
        Me.a7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a7.TabIndex = 262
        Me.a7.TabStop = False
        Me.a7.Tag = "7"
        Me.a7.Visible = False
        '
        'a8
        '
        Me.a8.BackColor = System.Drawing.Color.White
        Me.a8.BackgroundImage = My.Resources.Resources.kotani
        Me.a8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a8.Location = New System.Drawing.Point(96, 377)
        Me.a8.Name = "a8"
        Me.a8.Size = New System.Drawing.Size(24, 24)
        Me.a8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a8.TabIndex = 263
        Me.a8.TabStop = False
        Me.a8.Tag = "8"
        Me.a8.Visible = False
        '
        'a9
        '
        Me.a9.BackColor = System.Drawing.Color.White
        Me.a9.BackgroundImage = My.Resources.Resources.kobayashi_m
        Me.a9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a9.Location = New System.Drawing.Point(114, 377)
        Me.a9.Name = "a9"
        Me.a9.Size = New System.Drawing.Size(24, 24)
        Me.a9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a9.TabIndex = 264
        Me.a9.TabStop = False
        Me.a9.Tag = "9"
        Me.a9.Visible = False
        '
        'a10
        '
        Me.a10.BackColor = System.Drawing.Color.White
        Me.a10.BackgroundImage = My.Resources.Resources.sato_s
        Me.a10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a10.Location = New System.Drawing.Point(118, 377)
        Me.a10.Name = "a10"
        Me.a10.Size = New System.Drawing.Size(24, 24)
        Me.a10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a10.TabIndex = 265
        Me.a10.TabStop = False
        Me.a10.Tag = "10"
        Me.a10.Visible = False
        '
        'a11
        '
        Me.a11.BackColor = System.Drawing.Color.White
        Me.a11.BackgroundImage = My.Resources.Resources.sato_n
        Me.a11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a11.Location = New System.Drawing.Point(135, 377)
        Me.a11.Name = "a11"
        Me.a11.Size = New System.Drawing.Size(24, 24)
        Me.a11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a11.TabIndex = 266
        Me.a11.TabStop = False
        Me.a11.Tag = "11"
        Me.a11.Visible = False
        '
        'a12
        '
        Me.a12.BackColor = System.Drawing.Color.White
        Me.a12.BackgroundImage = My.Resources.Resources.shinoda
        Me.a12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a12.Location = New System.Drawing.Point(144, 377)
        Me.a12.Name = "a12"
        Me.a12.Size = New System.Drawing.Size(24, 24)
        Me.a12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a12.TabIndex = 267
        Me.a12.TabStop = False
        Me.a12.Tag = "12"
        Me.a12.Visible = False
        '
        'a13
        '
        Me.a13.BackColor = System.Drawing.Color.White
        Me.a13.BackgroundImage = My.Resources.Resources.takahashi_j
        Me.a13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a13.Location = New System.Drawing.Point(156, 377)
        Me.a13.Name = "a13"
        Me.a13.Size = New System.Drawing.Size(24, 24)
        Me.a13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a13.TabIndex = 268
        Me.a13.TabStop = False
        Me.a13.Tag = "13"
        Me.a13.Visible = False
        '
        'a14
        '
        Me.a14.BackColor = System.Drawing.Color.White
        Me.a14.BackgroundImage = My.Resources.Resources.takahashi_m
        Me.a14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a14.Location = New System.Drawing.Point(168, 377)
        Me.a14.Name = "a14"
        Me.a14.Size = New System.Drawing.Size(24, 24)
        Me.a14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a14.TabIndex = 269
        Me.a14.TabStop = False
        Me.a14.Tag = "14"
        Me.a14.Visible = False
        '
        'a15
        '
        Me.a15.BackColor = System.Drawing.Color.White
        Me.a15.BackgroundImage = My.Resources.Resources.tano
        Me.a15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a15.Location = New System.Drawing.Point(181, 375)
        Me.a15.Name = "a15"
        Me.a15.Size = New System.Drawing.Size(24, 24)
        Me.a15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a15.TabIndex = 270
        Me.a15.TabStop = False
        Me.a15.Tag = "15"
        Me.a15.Visible = False
        '
        'a16
        '
        Me.a16.BackColor = System.Drawing.Color.White
        Me.a16.BackgroundImage = My.Resources.Resources.nakatuka
        Me.a16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a16.Location = New System.Drawing.Point(193, 377)
        Me.a16.Name = "a16"
        Me.a16.Size = New System.Drawing.Size(24, 24)
        Me.a16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a16.TabIndex = 271
        Me.a16.TabStop = False
        Me.a16.Tag = "16"
        Me.a16.Visible = False
        '
        'a17
        '
        Me.a17.BackColor = System.Drawing.Color.White
        Me.a17.BackgroundImage = My.Resources.Resources.nakamata
        Me.a17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a17.Location = New System.Drawing.Point(204, 375)
        Me.a17.Name = "a17"
        Me.a17.Size = New System.Drawing.Size(24, 24)
        Me.a17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a17.TabIndex = 272
        Me.a17.TabStop = False
        Me.a17.Tag = "17"
        Me.a17.Visible = False
        '
        'a18
        '
        Me.a18.BackColor = System.Drawing.Color.White
        Me.a18.BackgroundImage = My.Resources.Resources.nito
        Me.a18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a18.Location = New System.Drawing.Point(213, 375)
        Me.a18.Name = "a18"
        Me.a18.Size = New System.Drawing.Size(24, 24)
        Me.a18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a18.TabIndex = 273
        Me.a18.TabStop = False
        Me.a18.Tag = "18"
        Me.a18.Visible = False
        '
        'a19
        '
        Me.a19.BackColor = System.Drawing.Color.White
        Me.a19.BackgroundImage = My.Resources.Resources.matui_s
        Me.a19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a19.Location = New System.Drawing.Point(218, 375)
        Me.a19.Name = "a19"
        Me.a19.Size = New System.Drawing.Size(24, 24)
        Me.a19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a19.TabIndex = 274
        Me.a19.TabStop = False
        Me.a19.Tag = "19"
        Me.a19.Visible = False
        '
        'a20
        '
        Me.a20.BackColor = System.Drawing.Color.White
        Me.a20.BackgroundImage = My.Resources.Resources.morikawa
        Me.a20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a20.Location = New System.Drawing.Point(230, 375)
        Me.a20.Name = "a20"
        Me.a20.Size = New System.Drawing.Size(24, 24)
        Me.a20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a20.TabIndex = 275
        Me.a20.TabStop = False
        Me.a20.Tag = "20"
        Me.a20.Visible = False
        '
        'a21
        '
        Me.a21.BackColor = System.Drawing.Color.White
        Me.a21.BackgroundImage = My.Resources.Resources.yokoyama
        Me.a21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a21.Location = New System.Drawing.Point(249, 377)
        Me.a21.Name = "a21"
        Me.a21.Size = New System.Drawing.Size(24, 24)
        Me.a21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a21.TabIndex = 276
        Me.a21.TabStop = False
        Me.a21.Tag = "21"
        Me.a21.Visible = False
        '
        'a22
        '
        Me.a22.BackColor = System.Drawing.Color.White
        Me.a22.BackgroundImage = My.Resources.Resources.watanabe_m
        Me.a22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a22.Location = New System.Drawing.Point(269, 376)
        Me.a22.Name = "a22"
        Me.a22.Size = New System.Drawing.Size(24, 24)
        Me.a22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a22.TabIndex = 277
        Me.a22.TabStop = False
        Me.a22.Tag = "22"
        Me.a22.Visible = False
        '
        'a23
        '
        Me.a23.BackColor = System.Drawing.Color.White
        Me.a23.BackgroundImage = My.Resources.Resources.akimoto
        Me.a23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a23.Location = New System.Drawing.Point(319, 375)
        Me.a23.Name = "a23"
        Me.a23.Size = New System.Drawing.Size(24, 24)
        Me.a23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a23.TabIndex = 278
        Me.a23.TabStop = False
        Me.a23.Tag = "23"
        Me.a23.Visible = False
        '
        'a24
        '
        Me.a24.BackColor = System.Drawing.Color.White
        Me.a24.BackgroundImage = My.Resources.Resources.abe
        Me.a24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a24.Location = New System.Drawing.Point(343, 375)
        Me.a24.Name = "a24"
        Me.a24.Size = New System.Drawing.Size(24, 24)
        Me.a24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a24.TabIndex = 279
        Me.a24.TabStop = False
        Me.a24.Tag = "24"
        Me.a24.Visible = False
        '
        'a25
        '
        Me.a25.BackColor = System.Drawing.Color.White
        Me.a25.BackgroundImage = My.Resources.Resources.itano
        Me.a25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a25.Location = New System.Drawing.Point(367, 375)
        Me.a25.Name = "a25"
        Me.a25.Size = New System.Drawing.Size(24, 24)
        Me.a25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a25.TabIndex = 280
        Me.a25.TabStop = False
        Me.a25.Tag = "25"
        Me.a25.Visible = False
        '
        'a26
        '
        Me.a26.BackColor = System.Drawing.Color.White
        Me.a26.BackgroundImage = My.Resources.Resources.uchida
        Me.a26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a26.Location = New System.Drawing.Point(391, 375)
        Me.a26.Name = "a26"
        Me.a26.Size = New System.Drawing.Size(24, 24)
        Me.a26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a26.TabIndex = 281
        Me.a26.TabStop = False
        Me.a26.Tag = "26"
        Me.a26.Visible = False
        '
        'a27
        '
        Me.a27.BackColor = System.Drawing.Color.White
        Me.a27.BackgroundImage = My.Resources.Resources.oshima1
        Me.a27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a27.Location = New System.Drawing.Point(415, 375)
        Me.a27.Name = "a27"
        Me.a27.Size = New System.Drawing.Size(24, 24)
        Me.a27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a27.TabIndex = 282
        Me.a27.TabStop = False
        Me.a27.Tag = "27"
        Me.a27.Visible = False
        '
        'a29
        '
        Me.a29.BackColor = System.Drawing.Color.White
        Me.a29.BackgroundImage = My.Resources.Resources.kuramochi
        Me.a29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a29.Location = New System.Drawing.Point(463, 375)
        Me.a29.Name = "a29"
        Me.a29.Size = New System.Drawing.Size(24, 24)
        Me.a29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a29.TabIndex = 284
        Me.a29.TabStop = False
        Me.a29.Tag = "29"
        Me.a29.Visible = False
        '
        'a30
        '
        Me.a30.BackColor = System.Drawing.Color.White
        Me.a30.BackgroundImage = My.Resources.Resources.kobayasi_k
        Me.a30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a30.Location = New System.Drawing.Point(487, 375)
        Me.a30.Name = "a30"
        Me.a30.Size = New System.Drawing.Size(24, 24)
        Me.a30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a30.TabIndex = 285
        Me.a30.TabStop = False
        Me.a30.Tag = "30"
        Me.a30.Visible = False
        '
        'a31
        '
        Me.a31.BackColor = System.Drawing.Color.White
        Me.a31.BackgroundImage = My.Resources.Resources.sato_a
        Me.a31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a31.Location = New System.Drawing.Point(511, 375)
        Me.a31.Name = "a31"
        Me.a31.Size = New System.Drawing.Size(24, 24)
        Me.a31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a31.TabIndex = 286
        Me.a31.TabStop = False
        Me.a31.Tag = "31"
        Me.a31.Visible = False
        '
        'a32
        '
        Me.a32.BackColor = System.Drawing.Color.White
        Me.a32.BackgroundImage = My.Resources.Resources.shimada
        Me.a32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a32.Location = New System.Drawing.Point(535, 375)
        Me.a32.Name = "a32"
        Me.a32.Size = New System.Drawing.Size(24, 24)
        Me.a32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a32.TabIndex = 287
        Me.a32.TabStop = False
        Me.a32.Tag = "32"
        Me.a32.Visible = False
        '
        'a33
        '
        Me.a33.BackColor = System.Drawing.Color.White
        Me.a33.BackgroundImage = My.Resources.Resources.suzuki_s
        Me.a33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a33.Location = New System.Drawing.Point(559, 375)
        Me.a33.Name = "a33"
        Me.a33.Size = New System.Drawing.Size(24, 24)
        Me.a33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a33.TabIndex = 288
        Me.a33.TabStop = False
        Me.a33.Tag = "33"
        Me.a33.Visible = False
        '
        'a34
        '
        Me.a34.BackColor = System.Drawing.Color.White
        Me.a34.BackgroundImage = My.Resources.Resources.konno
        Me.a34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a34.Location = New System.Drawing.Point(583, 375)
        Me.a34.Name = "a34"
        Me.a34.Size = New System.Drawing.Size(24, 24)
        Me.a34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a34.TabIndex = 289
        Me.a34.TabStop = False
        Me.a34.Tag = "34"
        Me.a34.Visible = False
        '
        'a35
        '
        Me.a35.BackColor = System.Drawing.Color.White
        Me.a35.BackgroundImage = My.Resources.Resources.nakata
        Me.a35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a35.Location = New System.Drawing.Point(607, 375)
        Me.a35.Name = "a35"
        Me.a35.Size = New System.Drawing.Size(24, 24)
        Me.a35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a35.TabIndex = 290
        Me.a35.TabStop = False
        Me.a35.Tag = "35"
        Me.a35.Visible = False
        '
        'a36
        '
        Me.a36.BackColor = System.Drawing.Color.White
        Me.a36.BackgroundImage = My.Resources.Resources.nakaya
        Me.a36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a36.Location = New System.Drawing.Point(631, 375)
        Me.a36.Name = "a36"
        Me.a36.Size = New System.Drawing.Size(24, 24)
        Me.a36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a36.TabIndex = 291
        Me.a36.TabStop = False
        Me.a36.Tag = "36"
        Me.a36.Visible = False
        '
        'a37
        '
        Me.a37.BackColor = System.Drawing.Color.White
        Me.a37.BackgroundImage = My.Resources.Resources.nagao
        Me.a37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a37.Location = New System.Drawing.Point(655, 375)
        Me.a37.Name = "a37"
        Me.a37.Size = New System.Drawing.Size(24, 24)
        Me.a37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a37.TabIndex = 292
        Me.a37.TabStop = False
        Me.a37.Tag = "37"
        Me.a37.Visible = False
        '
        'a38
        '
        Me.a38.BackColor = System.Drawing.Color.White
        Me.a38.BackgroundImage = My.Resources.Resources.fujita_n
        Me.a38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a38.Location = New System.Drawing.Point(679, 375)
        Me.a38.Name = "a38"
        Me.a38.Size = New System.Drawing.Size(24, 24)
        Me.a38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a38.TabIndex = 293
        Me.a38.TabStop = False
        Me.a38.Tag = "38"
        Me.a38.Visible = False
        '
        'a39
        '
        Me.a39.BackColor = System.Drawing.Color.White
        Me.a39.BackgroundImage = My.Resources.Resources.maeda
        Me.a39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a39.Location = New System.Drawing.Point(703, 374)
        Me.a39.Name = "a39"
        Me.a39.Size = New System.Drawing.Size(24, 24)
        Me.a39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a39.TabIndex = 294
        Me.a39.TabStop = False
        Me.a39.Tag = "39"
        Me.a39.Visible = False
        '
        'a40
        '
        Me.a40.BackColor = System.Drawing.Color.White
        Me.a40.BackgroundImage = My.Resources.Resources.masuda
        Me.a40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a40.Location = New System.Drawing.Point(727, 375)
        Me.a40.Name = "a40"
        Me.a40.Size = New System.Drawing.Size(24, 24)
        Me.a40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a40.TabIndex = 295
        Me.a40.TabStop = False
        Me.a40.Tag = "40"
        Me.a40.Visible = False
        '
        'a41
        '
        Me.a41.BackColor = System.Drawing.Color.White
        Me.a41.BackgroundImage = My.Resources.Resources.matui
        Me.a41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a41.Location = New System.Drawing.Point(751, 375)
        Me.a41.Name = "a41"
        Me.a41.Size = New System.Drawing.Size(24, 24)
        Me.a41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a41.TabIndex = 296
        Me.a41.TabStop = False
        Me.a41.Tag = "41"
        Me.a41.Visible = False
        '
        'a42
        '
        Me.a42.BackColor = System.Drawing.Color.White
        Me.a42.BackgroundImage = My.Resources.Resources.matubara
        Me.a42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a42.Location = New System.Drawing.Point(775, 375)
        Me.a42.Name = "a42"
        Me.a42.Size = New System.Drawing.Size(24, 24)
        Me.a42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a42.TabIndex = 297
        Me.a42.TabStop = False
        Me.a42.Tag = "42"
        Me.a42.Visible = False
        '
        'a43
        '
        Me.a43.BackColor = System.Drawing.Color.White
        Me.a43.BackgroundImage = My.Resources.Resources.miyazaki
        Me.a43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a43.Location = New System.Drawing.Point(799, 375)
        Me.a43.Name = "a43"
        Me.a43.Size = New System.Drawing.Size(24, 24)
        Me.a43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a43.TabIndex = 298
        Me.a43.TabStop = False
        Me.a43.Tag = "43"
        Me.a43.Visible = False
        '
        'a44
        '
        Me.a44.BackColor = System.Drawing.Color.White
        Me.a44.BackgroundImage = My.Resources.Resources.muto
        Me.a44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a44.Location = New System.Drawing.Point(823, 375)
        Me.a44.Name = "a44"
        Me.a44.Size = New System.Drawing.Size(24, 24)
        Me.a44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a44.TabIndex = 299
        Me.a44.TabStop = False
        Me.a44.Tag = "44"
        Me.a44.Visible = False
        '
        'a45
        '
        Me.a45.BackColor = System.Drawing.Color.White
        Me.a45.BackgroundImage = My.Resources.Resources.ishida_a
        Me.a45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a45.Location = New System.Drawing.Point(216, 344)
        Me.a45.Name = "a45"
        Me.a45.Size = New System.Drawing.Size(24, 24)
        Me.a45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a45.TabIndex = 300
        Me.a45.TabStop = False
        Me.a45.Tag = "45"
        Me.a45.Visible = False
        '
        'a46
        '
        Me.a46.BackColor = System.Drawing.Color.White
        Me.a46.BackgroundImage = My.Resources.Resources.ishida_h
        Me.a46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a46.Location = New System.Drawing.Point(240, 344)
        Me.a46.Name = "a46"
        Me.a46.Size = New System.Drawing.Size(24, 24)
        Me.a46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a46.TabIndex = 301
        Me.a46.TabStop = False
        Me.a46.Tag = "46"
        Me.a46.Visible = False
        '
        'a47
        '
        Me.a47.BackColor = System.Drawing.Color.White
        Me.a47.BackgroundImage = My.Resources.Resources.ichikawa
        Me.a47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a47.Location = New System.Drawing.Point(264, 344)
        Me.a47.Name = "a47"
        Me.a47.Size = New System.Drawing.Size(24, 24)
        Me.a47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a47.TabIndex = 302
        Me.a47.TabStop = False
        Me.a47.Tag = "47"
        Me.a47.Visible = False
        '
        'a48
        '
        Me.a48.BackColor = System.Drawing.Color.White
        Me.a48.BackgroundImage = My.Resources.Resources.iwasa
        Me.a48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a48.Location = New System.Drawing.Point(288, 344)
        Me.a48.Name = "a48"
        Me.a48.Size = New System.Drawing.Size(24, 24)
        Me.a48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a48.TabIndex = 303
        Me.a48.TabStop = False
        Me.a48.Tag = "48"
        Me.a48.Visible = False
        '
        'a49
        '
        Me.a49.BackColor = System.Drawing.Color.White
        Me.a49.BackgroundImage = My.Resources.Resources.umeda
        Me.a49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a49.Location = New System.Drawing.Point(306, 338)
        Me.a49.Name = "a49"
        Me.a49.Size = New System.Drawing.Size(24, 24)
        Me.a49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a49.TabIndex = 304
        Me.a49.TabStop = False
        Me.a49.Tag = "49"
        Me.a49.Visible = False
        '
        'a50
        '
        Me.a50.BackColor = System.Drawing.Color.White
        Me.a50.BackgroundImage = My.Resources.Resources.oba
        Me.a50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a50.Location = New System.Drawing.Point(336, 344)
        Me.a50.Name = "a50"
        Me.a50.Size = New System.Drawing.Size(24, 24)
        Me.a50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a50.TabIndex = 305
        Me.a50.TabStop = False
        Me.a50.Tag = "50"
        Me.a50.Visible = False
        '
        'a51
        '
        Me.a51.BackColor = System.Drawing.Color.White
        Me.a51.BackgroundImage = My.Resources.Resources.oya
        Me.a51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a51.Location = New System.Drawing.Point(360, 344)
        Me.a51.Name = "a51"
        Me.a51.Size = New System.Drawing.Size(24, 24)
        Me.a51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a51.TabIndex = 306
        Me.a51.TabStop = False
        Me.a51.Tag = "51"
        Me.a51.Visible = False
        '
        'a52
        '
        Me.a52.BackColor = System.Drawing.Color.White
        Me.a52.BackgroundImage = My.Resources.Resources.kashiwagi1
        Me.a52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a52.Location = New System.Drawing.Point(384, 344)
        Me.a52.Name = "a52"
        Me.a52.Size = New System.Drawing.Size(24, 24)
        Me.a52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a52.TabIndex = 307
        Me.a52.TabStop = False
        Me.a52.Tag = "52"
        Me.a52.Visible = False
        '
        'a53
        '
        Me.a53.BackColor = System.Drawing.Color.White
        Me.a53.BackgroundImage = My.Resources.Resources.katayama
        Me.a53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a53.Location = New System.Drawing.Point(408, 344)
        Me.a53.Name = "a53"
        Me.a53.Size = New System.Drawing.Size(24, 24)
        Me.a53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a53.TabIndex = 308
        Me.a53.TabStop = False
        Me.a53.Tag = "53"
        Me.a53.Visible = False
        '
        'a54
        '
        Me.a54.BackColor = System.Drawing.Color.White
        Me.a54.BackgroundImage = My.Resources.Resources.kato
        Me.a54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a54.Location = New System.Drawing.Point(432, 342)
        Me.a54.Name = "a54"
        Me.a54.Size = New System.Drawing.Size(24, 24)
        Me.a54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a54.TabIndex = 309
        Me.a54.TabStop = False
        Me.a54.Tag = "54"
        Me.a54.Visible = False
        '
        'a55
        '
        Me.a55.BackColor = System.Drawing.Color.White
        Me.a55.BackgroundImage = My.Resources.Resources.kojima_n
        Me.a55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a55.Location = New System.Drawing.Point(456, 342)
        Me.a55.Name = "a55"
        Me.a55.Size = New System.Drawing.Size(24, 24)
        Me.a55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a55.TabIndex = 310
        Me.a55.TabStop = False
        Me.a55.Tag = "55"
        Me.a55.Visible = False
        '
        'a56
        '
        Me.a56.BackColor = System.Drawing.Color.White
        Me.a56.BackgroundImage = My.Resources.Resources.kojima
        Me.a56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a56.Location = New System.Drawing.Point(480, 342)
        Me.a56.Name = "a56"
        Me.a56.Size = New System.Drawing.Size(24, 24)
        Me.a56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a56.TabIndex = 311
        Me.a56.TabStop = False
        Me.a56.Tag = "56"
        Me.a56.Visible = False
        '
        'a57
        '
        Me.a57.BackColor = System.Drawing.Color.White
        Me.a57.BackgroundImage = My.Resources.Resources.komori
        Me.a57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a57.Location = New System.Drawing.Point(504, 342)
        Me.a57.Name = "a57"
        Me.a57.Size = New System.Drawing.Size(24, 24)
        Me.a57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a57.TabIndex = 312
        Me.a57.TabStop = False
        Me.a57.Tag = "57"
        Me.a57.Visible = False
        '
        'a58
        '
        Me.a58.BackColor = System.Drawing.Color.White
        Me.a58.BackgroundImage = My.Resources.Resources.simazaki
        Me.a58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a58.Location = New System.Drawing.Point(528, 342)
        Me.a58.Name = "a58"
        Me.a58.Size = New System.Drawing.Size(24, 24)
        Me.a58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a58.TabIndex = 313
        Me.a58.TabStop = False
        Me.a58.Tag = "58"
        Me.a58.Visible = False
        '
        'a59
        '
        Me.a59.BackColor = System.Drawing.Color.White
        Me.a59.BackgroundImage = My.Resources.Resources.takeuchi
        Me.a59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a59.Location = New System.Drawing.Point(552, 342)
        Me.a59.Name = "a59"
        Me.a59.Size = New System.Drawing.Size(24, 24)
        Me.a59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a59.TabIndex = 314
        Me.a59.TabStop = False
        Me.a59.Tag = "59"
        Me.a59.Visible = False
        '
        'a60
        '
        Me.a60.BackColor = System.Drawing.Color.White
        Me.a60.BackgroundImage = My.Resources.Resources.tanabe
        Me.a60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a60.Location = New System.Drawing.Point(576, 342)
        Me.a60.Name = "a60"
        Me.a60.Size = New System.Drawing.Size(24, 24)
        Me.a60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a60.TabIndex = 315
        Me.a60.TabStop = False
        Me.a60.Tag = "60"
        Me.a60.Visible = False
        '
        'a61
        '
        Me.a61.BackColor = System.Drawing.Color.White
        Me.a61.BackgroundImage = My.Resources.Resources.nakamura
        Me.a61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a61.Location = New System.Drawing.Point(600, 341)
        Me.a61.Name = "a61"
        Me.a61.Size = New System.Drawing.Size(24, 24)
        Me.a61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a61.TabIndex = 316
        Me.a61.TabStop = False
        Me.a61.Tag = "61"
        Me.a61.Visible = False
        '
        'a62
        '
        Me.a62.BackColor = System.Drawing.Color.White
        Me.a62.BackgroundImage = My.Resources.Resources.natori
        Me.a62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a62.Location = New System.Drawing.Point(624, 342)
        Me.a62.Name = "a62"
        Me.a62.Size = New System.Drawing.Size(24, 24)
        Me.a62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a62.TabIndex = 317
        Me.a62.TabStop = False
        Me.a62.Tag = "62"
        Me.a62.Visible = False
        '
        'a63
        '
        Me.a63.BackColor = System.Drawing.Color.White
        Me.a63.BackgroundImage = My.Resources.Resources.nonaka
        Me.a63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a63.Location = New System.Drawing.Point(648, 342)
        Me.a63.Name = "a63"
        Me.a63.Size = New System.Drawing.Size(24, 24)
        Me.a63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a63.TabIndex = 318
        Me.a63.TabStop = False
        Me.a63.Tag = "63"
        Me.a63.Visible = False
        '
        'a64
        '
        Me.a64.BackColor = System.Drawing.Color.White
        Me.a64.BackgroundImage = My.Resources.Resources.fujie
        Me.a64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a64.Location = New System.Drawing.Point(672, 342)
        Me.a64.Name = "a64"
        Me.a64.Size = New System.Drawing.Size(24, 24)
        Me.a64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a64.TabIndex = 319
        Me.a64.TabStop = False
        Me.a64.Tag = "64"
        Me.a64.Visible = False
        '
        'a65
        '
        Me.a65.BackColor = System.Drawing.Color.White
        Me.a65.BackgroundImage = My.Resources.Resources.minegishi
        Me.a65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a65.Location = New System.Drawing.Point(696, 342)
        Me.a65.Name = "a65"
        Me.a65.Size = New System.Drawing.Size(24, 24)
        Me.a65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a65.TabIndex = 320
        Me.a65.TabStop = False
        Me.a65.Tag = "65"
        Me.a65.Visible = False
        '
        'a66
        '
        Me.a66.BackColor = System.Drawing.Color.White
        Me.a66.BackgroundImage = My.Resources.Resources.yamauchi
        Me.a66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a66.Location = New System.Drawing.Point(720, 342)
        Me.a66.Name = "a66"
        Me.a66.Size = New System.Drawing.Size(24, 24)
        Me.a66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a66.TabIndex = 321
        Me.a66.TabStop = False
        Me.a66.Tag = "66"
        Me.a66.Visible = False
        '
        'a67
        '
        Me.a67.BackColor = System.Drawing.Color.White
        Me.a67.BackgroundImage = My.Resources.Resources.watanabe1
        Me.a67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a67.Location = New System.Drawing.Point(744, 342)
        Me.a67.Name = "a67"
        Me.a67.Size = New System.Drawing.Size(24, 24)
        Me.a67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a67.TabIndex = 322
        Me.a67.TabStop = False
        Me.a67.Tag = "67"
        Me.a67.Visible = False
        '
        'a28
        '
        Me.a28.BackColor = System.Drawing.Color.White
        Me.a28.BackgroundImage = My.Resources.Resources.kitahara
        Me.a28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.a28.Image = My.Resources.Resources.kitahara
        Me.a28.Location = New System.Drawing.Point(439, 375)
        Me.a28.Name = "a28"
        Me.a28.Size = New System.Drawing.Size(24, 24)
        Me.a28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.a28.TabIndex = 323
        Me.a28.TabStop = False
        Me.a28.Tag = "28"
        Me.a28.Visible = False
        '
        'yonde
        '
        Me.yonde.AutoSize = True
        Me.yonde.BackColor = System.Drawing.Color.Transparent
        Me.yonde.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yonde.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.yonde.ForeColor = System.Drawing.Color.MidnightBlue
        Me.yonde.Location = New System.Drawing.Point(13, 56)
        Me.yonde.Name = "yonde"
        Me.yonde.Size = New System.Drawing.Size(68, 16)
        Me.yonde.TabIndex = 325
        Me.yonde.Text = "読んでね"
        '
        'p1
        '
        Me.p1.BackgroundImage = My.Resources.Resources.simazaki
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.p1.Location = New System.Drawing.Point(37, 127)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(347, 211)
        Me.p1.TabIndex = 326
        Me.p1.TabStop = False
        '
        'muna
        '
        Me.muna.AutoSize = True
        Me.muna.BackColor = System.Drawing.Color.Transparent
        Me.muna.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.muna.ForeColor = System.Drawing.Color.MediumBlue
        Me.muna.Location = New System.Drawing.Point(12, 9)
        Me.muna.Name = "muna"
        Me.muna.Size = New System.Drawing.Size(244, 24)
        Me.muna.TabIndex = 364
        Me.muna.Text = "♫ヘビーローテーション♪"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 30
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(141, 83)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(96, 16)
        Me.LinkLabel2.TabIndex = 365
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "HomePage2"
        '
        'AKB48scroll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(864, 574)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.yonde)
        Me.Controls.Add(Me.a28)
        Me.Controls.Add(Me.a67)
        Me.Controls.Add(Me.a66)
        Me.Controls.Add(Me.a65)
        Me.Controls.Add(Me.a64)
        Me.Controls.Add(Me.a63)
        Me.Controls.Add(Me.a62)
        Me.Controls.Add(Me.a61)
        Me.Controls.Add(Me.a60)
        Me.Controls.Add(Me.a59)
        Me.Controls.Add(Me.a58)
        Me.Controls.Add(Me.a57)
        Me.Controls.Add(Me.a56)
        Me.Controls.Add(Me.a55)
        Me.Controls.Add(Me.a54)
        Me.Controls.Add(Me.a53)
        Me.Controls.Add(Me.a52)
        Me.Controls.Add(Me.a51)
        Me.Controls.Add(Me.a50)
        Me.Controls.Add(Me.a49)
        Me.Controls.Add(Me.a48)
        Me.Controls.Add(Me.a47)
        Me.Controls.Add(Me.a46)
        Me.Controls.Add(Me.a45)
        Me.Controls.Add(Me.a44)
        Me.Controls.Add(Me.a43)
        Me.Controls.Add(Me.a42)
        Me.Controls.Add(Me.a41)
        Me.Controls.Add(Me.a40)
        Me.Controls.Add(Me.a39)
        Me.Controls.Add(Me.a38)
        Me.Controls.Add(Me.a37)
        Me.Controls.Add(Me.a36)
        Me.Controls.Add(Me.a35)
        Me.Controls.Add(Me.a34)
        Me.Controls.Add(Me.a33)
        Me.Controls.Add(Me.a32)
        Me.Controls.Add(Me.a31)
        Me.Controls.Add(Me.a30)
        Me.Controls.Add(Me.a29)
        Me.Controls.Add(Me.a27)
        Me.Controls.Add(Me.a26)
        Me.Controls.Add(Me.a25)
        Me.Controls.Add(Me.a24)
        Me.Controls.Add(Me.a23)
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
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.muna)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AKB48scroll"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AKB48scroll"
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
        CType(Me.a23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents a1 As System.Windows.Forms.PictureBox
    Friend WithEvents a2 As System.Windows.Forms.PictureBox
    Friend WithEvents a3 As System.Windows.Forms.PictureBox
    Friend WithEvents a4 As System.Windows.Forms.PictureBox
    Friend WithEvents a5 As System.Windows.Forms.PictureBox
    Friend WithEvents a6 As System.Windows.Forms.PictureBox
    Friend WithEvents a7 As System.Windows.Forms.PictureBox
    Friend WithEvents a8 As System.Windows.Forms.PictureBox
    Friend WithEvents a9 As System.Windows.Forms.PictureBox
    Friend WithEvents a10 As System.Windows.Forms.PictureBox
    Friend WithEvents a11 As System.Windows.Forms.PictureBox
    Friend WithEvents a12 As System.Windows.Forms.PictureBox
    Friend WithEvents a13 As System.Windows.Forms.PictureBox
    Friend WithEvents a14 As System.Windows.Forms.PictureBox
    Friend WithEvents a15 As System.Windows.Forms.PictureBox
    Friend WithEvents a16 As System.Windows.Forms.PictureBox
    Friend WithEvents a17 As System.Windows.Forms.PictureBox
    Friend WithEvents a18 As System.Windows.Forms.PictureBox
    Friend WithEvents a19 As System.Windows.Forms.PictureBox
    Friend WithEvents a20 As System.Windows.Forms.PictureBox
    Friend WithEvents a21 As System.Windows.Forms.PictureBox
    Friend WithEvents a22 As System.Windows.Forms.PictureBox
    Friend WithEvents a23 As System.Windows.Forms.PictureBox
    Friend WithEvents a24 As System.Windows.Forms.PictureBox
    Friend WithEvents a25 As System.Windows.Forms.PictureBox
    Friend WithEvents a26 As System.Windows.Forms.PictureBox
    Friend WithEvents a27 As System.Windows.Forms.PictureBox
    Friend WithEvents a29 As System.Windows.Forms.PictureBox
    Friend WithEvents a30 As System.Windows.Forms.PictureBox
    Friend WithEvents a31 As System.Windows.Forms.PictureBox
    Friend WithEvents a32 As System.Windows.Forms.PictureBox
    Friend WithEvents a33 As System.Windows.Forms.PictureBox
    Friend WithEvents a34 As System.Windows.Forms.PictureBox
    Friend WithEvents a35 As System.Windows.Forms.PictureBox
    Friend WithEvents a36 As System.Windows.Forms.PictureBox
    Friend WithEvents a37 As System.Windows.Forms.PictureBox
    Friend WithEvents a38 As System.Windows.Forms.PictureBox
    Friend WithEvents a39 As System.Windows.Forms.PictureBox
    Friend WithEvents a40 As System.Windows.Forms.PictureBox
    Friend WithEvents a41 As System.Windows.Forms.PictureBox
    Friend WithEvents a42 As System.Windows.Forms.PictureBox
    Friend WithEvents a43 As System.Windows.Forms.PictureBox
    Friend WithEvents a44 As System.Windows.Forms.PictureBox
    Friend WithEvents a45 As System.Windows.Forms.PictureBox
    Friend WithEvents a46 As System.Windows.Forms.PictureBox
    Friend WithEvents a47 As System.Windows.Forms.PictureBox
    Friend WithEvents a48 As System.Windows.Forms.PictureBox
    Friend WithEvents a49 As System.Windows.Forms.PictureBox
    Friend WithEvents a50 As System.Windows.Forms.PictureBox
    Friend WithEvents a51 As System.Windows.Forms.PictureBox
    Friend WithEvents a52 As System.Windows.Forms.PictureBox
    Friend WithEvents a53 As System.Windows.Forms.PictureBox
    Friend WithEvents a54 As System.Windows.Forms.PictureBox
    Friend WithEvents a55 As System.Windows.Forms.PictureBox
    Friend WithEvents a56 As System.Windows.Forms.PictureBox
    Friend WithEvents a57 As System.Windows.Forms.PictureBox
    Friend WithEvents a58 As System.Windows.Forms.PictureBox
    Friend WithEvents a59 As System.Windows.Forms.PictureBox
    Friend WithEvents a60 As System.Windows.Forms.PictureBox
    Friend WithEvents a61 As System.Windows.Forms.PictureBox
    Friend WithEvents a62 As System.Windows.Forms.PictureBox
    Friend WithEvents a63 As System.Windows.Forms.PictureBox
    Friend WithEvents a64 As System.Windows.Forms.PictureBox
    Friend WithEvents a65 As System.Windows.Forms.PictureBox
    Friend WithEvents a66 As System.Windows.Forms.PictureBox
    Friend WithEvents a67 As System.Windows.Forms.PictureBox
    Friend WithEvents a28 As System.Windows.Forms.PictureBox
    Friend WithEvents yonde As System.Windows.Forms.Label
    Friend WithEvents p1 As System.Windows.Forms.PictureBox
    Friend WithEvents muna As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
End Class
