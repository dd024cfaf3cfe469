<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
#Region "Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.GroupBox301 = New System.Windows.Forms.GroupBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox316 = New System.Windows.Forms.TextBox
        Me.TextBox315 = New System.Windows.Forms.TextBox
        Me.Label317 = New System.Windows.Forms.Label
        Me.Label316 = New System.Windows.Forms.Label
        Me.Label315 = New System.Windows.Forms.Label
        Me.Label314 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label311 = New System.Windows.Forms.Label
        Me.TextBox314 = New System.Windows.Forms.TextBox
        Me.TextBox309 = New System.Windows.Forms.TextBox
        Me.TextBox311 = New System.Windows.Forms.TextBox
        Me.TextBox312 = New System.Windows.Forms.TextBox
        Me.TextBox308 = New System.Windows.Forms.TextBox
        Me.TextBox313 = New System.Windows.Forms.TextBox
        Me.TextBox310 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PictureBox301 = New System.Windows.Forms.PictureBox
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label305 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label310 = New System.Windows.Forms.Label
        Me.Label309 = New System.Windows.Forms.Label
        Me.Label308 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.TextBox307 = New System.Windows.Forms.TextBox
        Me.TextBox306 = New System.Windows.Forms.TextBox
        Me.TextBox305 = New System.Windows.Forms.TextBox
        Me.TextBox304 = New System.Windows.Forms.TextBox
        Me.TextBox303 = New System.Windows.Forms.TextBox
        Me.Label303 = New System.Windows.Forms.Label
        Me.TextBox301 = New System.Windows.Forms.TextBox
        Me.TextBox302 = New System.Windows.Forms.TextBox
        Me.Button301 = New System.Windows.Forms.Button
        Me.Button302 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckedListBox2 = New System.Windows.Forms.CheckedListBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckedListBox3 = New System.Windows.Forms.CheckedListBox
        Me.GroupBox301.SuspendLayout()
        CType(Me.PictureBox301, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label301
        '
        Me.Label301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label301.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label301.Location = New System.Drawing.Point(8, 16)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(24, 64)
        Me.Label301.TabIndex = 5
        Me.Label301.Text = "使用材"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label302
        '
        Me.Label302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label302.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label302.Location = New System.Drawing.Point(8, 80)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(104, 24)
        Me.Label302.TabIndex = 6
        Me.Label302.Text = "控え長：S(m)"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox301
        '
        Me.GroupBox301.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox301.Controls.Add(Me.TextBox4)
        Me.GroupBox301.Controls.Add(Me.Label6)
        Me.GroupBox301.Controls.Add(Me.Label5)
        Me.GroupBox301.Controls.Add(Me.TextBox3)
        Me.GroupBox301.Controls.Add(Me.TextBox2)
        Me.GroupBox301.Controls.Add(Me.Label4)
        Me.GroupBox301.Controls.Add(Me.Label3)
        Me.GroupBox301.Controls.Add(Me.Label2)
        Me.GroupBox301.Controls.Add(Me.Label1)
        Me.GroupBox301.Controls.Add(Me.TextBox316)
        Me.GroupBox301.Controls.Add(Me.TextBox315)
        Me.GroupBox301.Controls.Add(Me.Label317)
        Me.GroupBox301.Controls.Add(Me.Label316)
        Me.GroupBox301.Controls.Add(Me.Label315)
        Me.GroupBox301.Controls.Add(Me.Label314)
        Me.GroupBox301.Controls.Add(Me.Label313)
        Me.GroupBox301.Controls.Add(Me.Label312)
        Me.GroupBox301.Controls.Add(Me.Label311)
        Me.GroupBox301.Controls.Add(Me.TextBox314)
        Me.GroupBox301.Controls.Add(Me.TextBox309)
        Me.GroupBox301.Controls.Add(Me.TextBox311)
        Me.GroupBox301.Controls.Add(Me.TextBox312)
        Me.GroupBox301.Controls.Add(Me.TextBox308)
        Me.GroupBox301.Controls.Add(Me.TextBox313)
        Me.GroupBox301.Controls.Add(Me.TextBox310)
        Me.GroupBox301.Controls.Add(Me.TextBox1)
        Me.GroupBox301.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox301.Location = New System.Drawing.Point(256, 200)
        Me.GroupBox301.Name = "GroupBox301"
        Me.GroupBox301.Size = New System.Drawing.Size(360, 344)
        Me.GroupBox301.TabIndex = 0
        Me.GroupBox301.TabStop = False
        Me.GroupBox301.Text = "土質定数等の入力"
        '
        'TextBox4
        '
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox4.Location = New System.Drawing.Point(272, 288)
        Me.TextBox4.MaxLength = 20
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(80, 24)
        Me.TextBox4.TabIndex = 52
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(8, 288)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(264, 24)
        Me.Label6.TabIndex = 51
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(8, 264)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(264, 24)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = " 基礎底面と地盤との摩擦係数　：ｆ"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox3
        '
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox3.Location = New System.Drawing.Point(272, 264)
        Me.TextBox3.MaxLength = 20
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(80, 24)
        Me.TextBox3.TabIndex = 49
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox2.Location = New System.Drawing.Point(272, 240)
        Me.TextBox2.MaxLength = 20
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(80, 24)
        Me.TextBox2.TabIndex = 48
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(8, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(264, 24)
        Me.Label4.TabIndex = 47
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(8, 216)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(264, 24)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = " 背面土と壁体丸太面との摩擦角：δ(度)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(264, 24)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = " のり勾配　        1：m　 　：m"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 24)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = " のり長　　  　           　：ｈ(m)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox316
        '
        Me.TextBox316.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox316.Location = New System.Drawing.Point(272, 312)
        Me.TextBox316.MaxLength = 20
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New System.Drawing.Size(80, 24)
        Me.TextBox316.TabIndex = 42
        Me.TextBox316.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox315
        '
        Me.TextBox315.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox315.Location = New System.Drawing.Point(272, 216)
        Me.TextBox315.MaxLength = 20
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.Size = New System.Drawing.Size(80, 24)
        Me.TextBox315.TabIndex = 41
        Me.TextBox315.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label317
        '
        Me.Label317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label317.Location = New System.Drawing.Point(8, 312)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(264, 24)
        Me.Label317.TabIndex = 40
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label316
        '
        Me.Label316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label316.Location = New System.Drawing.Point(8, 192)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(264, 24)
        Me.Label316.TabIndex = 39
        Me.Label316.Text = " 背面土の法尻位置　      　　：Ｗ(m)"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label315
        '
        Me.Label315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label315.Location = New System.Drawing.Point(8, 168)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(264, 24)
        Me.Label315.TabIndex = 38
        Me.Label315.Text = " 背面盛土の傾斜角　　　　　　：β(度)"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label314
        '
        Me.Label314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label314.Location = New System.Drawing.Point(8, 144)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(264, 24)
        Me.Label314.TabIndex = 37
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label313
        '
        Me.Label313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label313.Location = New System.Drawing.Point(8, 120)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(264, 24)
        Me.Label313.TabIndex = 36
        Me.Label313.Text = " 背面土の内部摩擦角　　　　　：φ(度)"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label312
        '
        Me.Label312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label312.Location = New System.Drawing.Point(8, 96)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(264, 24)
        Me.Label312.TabIndex = 35
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label311
        '
        Me.Label311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label311.Location = New System.Drawing.Point(8, 72)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(264, 24)
        Me.Label311.TabIndex = 34
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox314
        '
        Me.TextBox314.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox314.Location = New System.Drawing.Point(272, 168)
        Me.TextBox314.MaxLength = 20
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.Size = New System.Drawing.Size(80, 24)
        Me.TextBox314.TabIndex = 16
        Me.TextBox314.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox309
        '
        Me.TextBox309.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox309.Location = New System.Drawing.Point(272, 48)
        Me.TextBox309.MaxLength = 20
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New System.Drawing.Size(80, 24)
        Me.TextBox309.TabIndex = 11
        Me.TextBox309.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox311
        '
        Me.TextBox311.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox311.Location = New System.Drawing.Point(272, 96)
        Me.TextBox311.MaxLength = 20
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New System.Drawing.Size(80, 24)
        Me.TextBox311.TabIndex = 13
        Me.TextBox311.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox312
        '
        Me.TextBox312.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox312.Location = New System.Drawing.Point(272, 120)
        Me.TextBox312.MaxLength = 20
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New System.Drawing.Size(80, 24)
        Me.TextBox312.TabIndex = 14
        Me.TextBox312.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox308
        '
        Me.TextBox308.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox308.Location = New System.Drawing.Point(272, 24)
        Me.TextBox308.MaxLength = 20
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New System.Drawing.Size(80, 24)
        Me.TextBox308.TabIndex = 10
        Me.TextBox308.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox313
        '
        Me.TextBox313.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox313.Location = New System.Drawing.Point(272, 144)
        Me.TextBox313.MaxLength = 20
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New System.Drawing.Size(80, 24)
        Me.TextBox313.TabIndex = 15
        Me.TextBox313.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox310
        '
        Me.TextBox310.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox310.Location = New System.Drawing.Point(272, 72)
        Me.TextBox310.MaxLength = 20
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New System.Drawing.Size(80, 24)
        Me.TextBox310.TabIndex = 12
        Me.TextBox310.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox1
        '
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox1.Location = New System.Drawing.Point(272, 192)
        Me.TextBox1.MaxLength = 20
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(80, 24)
        Me.TextBox1.TabIndex = 46
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox301
        '
        Me.PictureBox301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox301.Image = CType(resources.GetObject("PictureBox301.Image"), System.Drawing.Image)
        Me.PictureBox301.Location = New System.Drawing.Point(256, 8)
        Me.PictureBox301.Name = "PictureBox301"
        Me.PictureBox301.Size = New System.Drawing.Size(306, 187)
        Me.PictureBox301.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox301.TabIndex = 45
        Me.PictureBox301.TabStop = False
        '
        'Label306
        '
        Me.Label306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label306.Location = New System.Drawing.Point(8, 104)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(104, 24)
        Me.Label306.TabIndex = 44
        Me.Label306.Text = "杭間隔：L(m)"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label305
        '
        Me.Label305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label305.Location = New System.Drawing.Point(8, 80)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(104, 24)
        Me.Label305.TabIndex = 43
        Me.Label305.Text = "杭長：H(m)"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label304
        '
        Me.Label304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label304.Location = New System.Drawing.Point(8, 16)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(24, 64)
        Me.Label304.TabIndex = 42
        Me.Label304.Text = "使用材"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label310
        '
        Me.Label310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label310.Location = New System.Drawing.Point(8, 104)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(104, 24)
        Me.Label310.TabIndex = 33
        Me.Label310.Text = "末口径：D(m)"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label309
        '
        Me.Label309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label309.Location = New System.Drawing.Point(8, 80)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(104, 24)
        Me.Label309.TabIndex = 32
        Me.Label309.Text = "横木長：l(m)"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label308
        '
        Me.Label308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label308.Location = New System.Drawing.Point(8, 16)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(24, 64)
        Me.Label308.TabIndex = 31
        Me.Label308.Text = "使用材"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label307
        '
        Me.Label307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label307.Location = New System.Drawing.Point(8, 128)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(104, 24)
        Me.Label307.TabIndex = 30
        Me.Label307.Text = "末口径：D(m)"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox307
        '
        Me.TextBox307.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox307.Location = New System.Drawing.Point(112, 104)
        Me.TextBox307.MaxLength = 20
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New System.Drawing.Size(120, 24)
        Me.TextBox307.TabIndex = 9
        Me.TextBox307.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox306
        '
        Me.TextBox306.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox306.Location = New System.Drawing.Point(112, 80)
        Me.TextBox306.MaxLength = 20
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New System.Drawing.Size(120, 24)
        Me.TextBox306.TabIndex = 8
        Me.TextBox306.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox305
        '
        Me.TextBox305.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox305.Location = New System.Drawing.Point(112, 128)
        Me.TextBox305.MaxLength = 20
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New System.Drawing.Size(120, 24)
        Me.TextBox305.TabIndex = 7
        Me.TextBox305.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox304
        '
        Me.TextBox304.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox304.Location = New System.Drawing.Point(112, 104)
        Me.TextBox304.MaxLength = 20
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New System.Drawing.Size(120, 24)
        Me.TextBox304.TabIndex = 6
        Me.TextBox304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox303
        '
        Me.TextBox303.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox303.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox303.Location = New System.Drawing.Point(112, 80)
        Me.TextBox303.MaxLength = 20
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New System.Drawing.Size(120, 24)
        Me.TextBox303.TabIndex = 5
        Me.TextBox303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label303
        '
        Me.Label303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label303.Location = New System.Drawing.Point(8, 104)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(104, 24)
        Me.Label303.TabIndex = 0
        Me.Label303.Text = "末口径：D(m)"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox301
        '
        Me.TextBox301.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox301.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox301.Location = New System.Drawing.Point(112, 80)
        Me.TextBox301.MaxLength = 20
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New System.Drawing.Size(120, 24)
        Me.TextBox301.TabIndex = 4
        Me.TextBox301.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox302
        '
        Me.TextBox302.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox302.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox302.Location = New System.Drawing.Point(112, 104)
        Me.TextBox302.MaxLength = 20
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New System.Drawing.Size(120, 24)
        Me.TextBox302.TabIndex = 3
        Me.TextBox302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button301
        '
        Me.Button301.BackColor = System.Drawing.SystemColors.Control
        Me.Button301.Location = New System.Drawing.Point(576, 16)
        Me.Button301.Name = "Button301"
        Me.Button301.Size = New System.Drawing.Size(80, 23)
        Me.Button301.TabIndex = 1
        Me.Button301.Text = "OK"
        Me.Button301.UseVisualStyleBackColor = False
        '
        'Button302
        '
        Me.Button302.BackColor = System.Drawing.SystemColors.Control
        Me.Button302.Location = New System.Drawing.Point(576, 56)
        Me.Button302.Name = "Button302"
        Me.Button302.Size = New System.Drawing.Size(80, 23)
        Me.Button302.TabIndex = 2
        Me.Button302.Text = "キャンセル"
        Me.Button302.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label301)
        Me.GroupBox1.Controls.Add(Me.TextBox302)
        Me.GroupBox1.Controls.Add(Me.Label302)
        Me.GroupBox1.Controls.Add(Me.Label303)
        Me.GroupBox1.Controls.Add(Me.TextBox301)
        Me.GroupBox1.Controls.Add(Me.CheckedListBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 136)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "控木"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.HorizontalScrollbar = True
        Me.CheckedListBox1.Items.AddRange(New Object() {"1.あかまつ・くろまつ・べいまつ", "2.ひのき・からまつ・ひば", "3.つが・べいつが", "4すぎ・.もみ・えぞまつ・と" & _
                    "どまつ", "5.かし", "6.くり・なら・ぶな・けやき"})
        Me.CheckedListBox1.Location = New System.Drawing.Point(32, 16)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(200, 64)
        Me.CheckedListBox1.TabIndex = 48
        Me.CheckedListBox1.ThreeDCheckBoxes = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckedListBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox303)
        Me.GroupBox2.Controls.Add(Me.Label304)
        Me.GroupBox2.Controls.Add(Me.Label305)
        Me.GroupBox2.Controls.Add(Me.Label306)
        Me.GroupBox2.Controls.Add(Me.Label307)
        Me.GroupBox2.Controls.Add(Me.TextBox304)
        Me.GroupBox2.Controls.Add(Me.TextBox305)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 152)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 160)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "杭木"
        '
        'CheckedListBox2
        '
        Me.CheckedListBox2.HorizontalScrollbar = True
        Me.CheckedListBox2.Items.AddRange(New Object() {"1.あかまつ・くろまつ・べいまつ", "2.ひのき・からまつ・ひば", "3.つが・べいつが", "4すぎ・.もみ・えぞまつ・と" & _
                    "どまつ", "5.かし", "6.くり・なら・ぶな・けやき"})
        Me.CheckedListBox2.Location = New System.Drawing.Point(32, 16)
        Me.CheckedListBox2.Name = "CheckedListBox2"
        Me.CheckedListBox2.Size = New System.Drawing.Size(200, 64)
        Me.CheckedListBox2.TabIndex = 49
        Me.CheckedListBox2.ThreeDCheckBoxes = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckedListBox3)
        Me.GroupBox3.Controls.Add(Me.Label308)
        Me.GroupBox3.Controls.Add(Me.TextBox306)
        Me.GroupBox3.Controls.Add(Me.TextBox307)
        Me.GroupBox3.Controls.Add(Me.Label309)
        Me.GroupBox3.Controls.Add(Me.Label310)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 320)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(240, 136)
        Me.GroupBox3.TabIndex = 49
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "横木"
        '
        'CheckedListBox3
        '
        Me.CheckedListBox3.HorizontalScrollbar = True
        Me.CheckedListBox3.Items.AddRange(New Object() {"1.あかまつ・くろまつ・べいまつ", "2.ひのき・からまつ・ひば", "3.つが・べいつが", "4すぎ・.もみ・えぞまつ・と" & _
                    "どまつ", "5.かし", "6.くり・なら・ぶな・けやき"})
        Me.CheckedListBox3.Location = New System.Drawing.Point(32, 16)
        Me.CheckedListBox3.Name = "CheckedListBox3"
        Me.CheckedListBox3.Size = New System.Drawing.Size(200, 64)
        Me.CheckedListBox3.TabIndex = 50
        Me.CheckedListBox3.ThreeDCheckBoxes = True
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(664, 549)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button302)
        Me.Controls.Add(Me.Button301)
        Me.Controls.Add(Me.GroupBox301)
        Me.Controls.Add(Me.PictureBox301)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "丸太積み土留工データ"
        Me.GroupBox301.ResumeLayout(False)
        CType(Me.PictureBox301, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents GroupBox301 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox301 As System.Windows.Forms.PictureBox
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents TextBox314 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox313 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox312 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox311 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox310 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox309 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox308 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox307 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox306 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox305 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox303 As System.Windows.Forms.TextBox
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents Button301 As System.Windows.Forms.Button
    Friend WithEvents Button302 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckedListBox2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckedListBox3 As System.Windows.Forms.CheckedListBox
    Friend WithEvents TextBox315 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox316 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
#End Region
End Class
