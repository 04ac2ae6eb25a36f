Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents tmp1 As System.Windows.Forms.Label
    Friend WithEvents tmp2 As System.Windows.Forms.Label
    Friend WithEvents tmp3 As System.Windows.Forms.Label
    Friend WithEvents yatin As System.Windows.Forms.TextBox
    Friend WithEvents siki3 As System.Windows.Forms.RadioButton
    Friend WithEvents siki1 As System.Windows.Forms.RadioButton
    Friend WithEvents siki5 As System.Windows.Forms.RadioButton
    Friend WithEvents siki2 As System.Windows.Forms.RadioButton
    Friend WithEvents siki6 As System.Windows.Forms.RadioButton
    Friend WithEvents siki4 As System.Windows.Forms.RadioButton
    Friend WithEvents tmp4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents naka05 As System.Windows.Forms.RadioButton
    Friend WithEvents naka1 As System.Windows.Forms.RadioButton
    Friend WithEvents naka3 As System.Windows.Forms.RadioButton
    Friend WithEvents my05 As System.Windows.Forms.RadioButton
    Friend WithEvents my1 As System.Windows.Forms.RadioButton
    Friend WithEvents my3 As System.Windows.Forms.RadioButton
    Friend WithEvents kekka As System.Windows.Forms.Label
    Friend WithEvents tmp5 As System.Windows.Forms.Label
    Friend WithEvents tmp6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents naka0 As System.Windows.Forms.RadioButton
    Friend WithEvents my0 As System.Windows.Forms.RadioButton
    Friend WithEvents rei0 As System.Windows.Forms.RadioButton
    Friend WithEvents siki0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents hoken As System.Windows.Forms.TextBox
    Friend WithEvents sonota As System.Windows.Forms.TextBox
    Friend WithEvents atmp As System.Windows.Forms.TextBox
    '注: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rei0 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.siki3 = New System.Windows.Forms.RadioButton
        Me.siki1 = New System.Windows.Forms.RadioButton
        Me.siki5 = New System.Windows.Forms.RadioButton
        Me.siki2 = New System.Windows.Forms.RadioButton
        Me.siki6 = New System.Windows.Forms.RadioButton
        Me.siki4 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.siki0 = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.naka0 = New System.Windows.Forms.RadioButton
        Me.naka05 = New System.Windows.Forms.RadioButton
        Me.naka1 = New System.Windows.Forms.RadioButton
        Me.naka3 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.my05 = New System.Windows.Forms.RadioButton
        Me.my1 = New System.Windows.Forms.RadioButton
        Me.my3 = New System.Windows.Forms.RadioButton
        Me.my0 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.yatin = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.kekka = New System.Windows.Forms.Label
        Me.tmp1 = New System.Windows.Forms.Label
        Me.tmp2 = New System.Windows.Forms.Label
        Me.tmp3 = New System.Windows.Forms.Label
        Me.tmp4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tmp5 = New System.Windows.Forms.Label
        Me.tmp6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.hoken = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.sonota = New System.Windows.Forms.TextBox
        Me.atmp = New System.Windows.Forms.TextBox
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rei0)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox2.Location = New System.Drawing.Point(8, 184)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(352, 40)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "②礼金は家賃の何ヶ月分必要ですか？"
        '
        'rei0
        '
        Me.rei0.Location = New System.Drawing.Point(232, 0)
        Me.rei0.Name = "rei0"
        Me.rei0.Size = New System.Drawing.Size(112, 16)
        Me.rei0.TabIndex = 3
        Me.rei0.Text = "礼金は必要ない"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(8, 16)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.Text = "１ヶ月"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(64, 16)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Text = "２ヶ月"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(120, 16)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "３ヶ月"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(176, 16)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton4.TabIndex = 2
        Me.RadioButton4.Text = "４ヶ月"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(232, 16)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton5.TabIndex = 2
        Me.RadioButton5.Text = "５ヶ月"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(288, 16)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton6.TabIndex = 2
        Me.RadioButton6.Text = "６ヶ月"
        '
        'siki3
        '
        Me.siki3.ForeColor = System.Drawing.SystemColors.Info
        Me.siki3.Location = New System.Drawing.Point(128, 248)
        Me.siki3.Name = "siki3"
        Me.siki3.Size = New System.Drawing.Size(56, 16)
        Me.siki3.TabIndex = 2
        Me.siki3.Text = "３ヶ月"
        '
        'siki1
        '
        Me.siki1.ForeColor = System.Drawing.SystemColors.Info
        Me.siki1.Location = New System.Drawing.Point(16, 248)
        Me.siki1.Name = "siki1"
        Me.siki1.Size = New System.Drawing.Size(56, 16)
        Me.siki1.TabIndex = 2
        Me.siki1.Text = "１ヶ月"
        '
        'siki5
        '
        Me.siki5.ForeColor = System.Drawing.SystemColors.Info
        Me.siki5.Location = New System.Drawing.Point(240, 248)
        Me.siki5.Name = "siki5"
        Me.siki5.Size = New System.Drawing.Size(56, 16)
        Me.siki5.TabIndex = 2
        Me.siki5.Text = "５ヶ月"
        '
        'siki2
        '
        Me.siki2.ForeColor = System.Drawing.SystemColors.Info
        Me.siki2.Location = New System.Drawing.Point(72, 248)
        Me.siki2.Name = "siki2"
        Me.siki2.Size = New System.Drawing.Size(56, 16)
        Me.siki2.TabIndex = 2
        Me.siki2.Text = "２ヶ月"
        '
        'siki6
        '
        Me.siki6.ForeColor = System.Drawing.SystemColors.Info
        Me.siki6.Location = New System.Drawing.Point(296, 248)
        Me.siki6.Name = "siki6"
        Me.siki6.Size = New System.Drawing.Size(56, 16)
        Me.siki6.TabIndex = 2
        Me.siki6.Text = "６ヶ月"
        '
        'siki4
        '
        Me.siki4.ForeColor = System.Drawing.SystemColors.Info
        Me.siki4.Location = New System.Drawing.Point(184, 248)
        Me.siki4.Name = "siki4"
        Me.siki4.Size = New System.Drawing.Size(56, 16)
        Me.siki4.TabIndex = 2
        Me.siki4.Text = "４ヶ月"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton13)
        Me.GroupBox3.Controls.Add(Me.RadioButton14)
        Me.GroupBox3.Controls.Add(Me.RadioButton15)
        Me.GroupBox3.Controls.Add(Me.RadioButton16)
        Me.GroupBox3.Controls.Add(Me.RadioButton17)
        Me.GroupBox3.Controls.Add(Me.RadioButton18)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox3.Location = New System.Drawing.Point(8, 232)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(352, 40)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "③敷金は家賃の何ヶ月分必要ですか？"
        '
        'RadioButton13
        '
        Me.RadioButton13.Location = New System.Drawing.Point(8, 16)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton13.TabIndex = 2
        Me.RadioButton13.Text = "１ヶ月"
        '
        'RadioButton14
        '
        Me.RadioButton14.Location = New System.Drawing.Point(64, 16)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton14.TabIndex = 2
        Me.RadioButton14.Text = "２ヶ月"
        '
        'RadioButton15
        '
        Me.RadioButton15.Location = New System.Drawing.Point(120, 16)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton15.TabIndex = 2
        Me.RadioButton15.Text = "３ヶ月"
        '
        'RadioButton16
        '
        Me.RadioButton16.Location = New System.Drawing.Point(176, 16)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton16.TabIndex = 2
        Me.RadioButton16.Text = "４ヶ月"
        '
        'RadioButton17
        '
        Me.RadioButton17.Location = New System.Drawing.Point(232, 16)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton17.TabIndex = 2
        Me.RadioButton17.Text = "５ヶ月"
        '
        'RadioButton18
        '
        Me.RadioButton18.Location = New System.Drawing.Point(288, 16)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton18.TabIndex = 2
        Me.RadioButton18.Text = "６ヶ月"
        '
        'siki0
        '
        Me.siki0.ForeColor = System.Drawing.Color.Yellow
        Me.siki0.Location = New System.Drawing.Point(240, 232)
        Me.siki0.Name = "siki0"
        Me.siki0.Size = New System.Drawing.Size(112, 16)
        Me.siki0.TabIndex = 3
        Me.siki0.Text = "敷金は必要ない"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.naka0)
        Me.GroupBox4.Controls.Add(Me.naka05)
        Me.GroupBox4.Controls.Add(Me.naka1)
        Me.GroupBox4.Controls.Add(Me.naka3)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox4.Location = New System.Drawing.Point(384, 88)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(352, 40)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "④仲立手数料は家賃の何ヶ月分必要ですか？"
        '
        'naka0
        '
        Me.naka0.Location = New System.Drawing.Point(192, 16)
        Me.naka0.Name = "naka0"
        Me.naka0.Size = New System.Drawing.Size(144, 16)
        Me.naka0.TabIndex = 3
        Me.naka0.Text = "仲立手数料は必要ない"
        '
        'naka05
        '
        Me.naka05.Location = New System.Drawing.Point(8, 16)
        Me.naka05.Name = "naka05"
        Me.naka05.Size = New System.Drawing.Size(72, 16)
        Me.naka05.TabIndex = 2
        Me.naka05.Text = "０．５ヶ月"
        '
        'naka1
        '
        Me.naka1.Location = New System.Drawing.Point(80, 16)
        Me.naka1.Name = "naka1"
        Me.naka1.Size = New System.Drawing.Size(56, 16)
        Me.naka1.TabIndex = 2
        Me.naka1.Text = "１ヶ月"
        '
        'naka3
        '
        Me.naka3.Location = New System.Drawing.Point(136, 16)
        Me.naka3.Name = "naka3"
        Me.naka3.Size = New System.Drawing.Size(56, 16)
        Me.naka3.TabIndex = 2
        Me.naka3.Text = "３ヶ月"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.my05)
        Me.GroupBox5.Controls.Add(Me.my1)
        Me.GroupBox5.Controls.Add(Me.my3)
        Me.GroupBox5.Controls.Add(Me.my0)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox5.Location = New System.Drawing.Point(384, 136)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(352, 40)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "⑤前家賃は家賃の何ヶ月分必要ですか？"
        '
        'my05
        '
        Me.my05.Location = New System.Drawing.Point(8, 16)
        Me.my05.Name = "my05"
        Me.my05.Size = New System.Drawing.Size(72, 16)
        Me.my05.TabIndex = 2
        Me.my05.Text = "０．５ヶ月"
        '
        'my1
        '
        Me.my1.Location = New System.Drawing.Point(80, 16)
        Me.my1.Name = "my1"
        Me.my1.Size = New System.Drawing.Size(56, 16)
        Me.my1.TabIndex = 2
        Me.my1.Text = "１ヶ月"
        '
        'my3
        '
        Me.my3.Location = New System.Drawing.Point(136, 16)
        Me.my3.Name = "my3"
        Me.my3.Size = New System.Drawing.Size(56, 16)
        Me.my3.TabIndex = 2
        Me.my3.Text = "３ヶ月"
        '
        'my0
        '
        Me.my0.Location = New System.Drawing.Point(192, 16)
        Me.my0.Name = "my0"
        Me.my0.Size = New System.Drawing.Size(144, 16)
        Me.my0.TabIndex = 3
        Me.my0.Text = "前家賃は必要ない"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.yatin)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Location = New System.Drawing.Point(8, 136)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(352, 40)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "①１ヶ月の家賃を入力してください"
        '
        'yatin
        '
        Me.yatin.Location = New System.Drawing.Point(8, 16)
        Me.yatin.Name = "yatin"
        Me.yatin.Size = New System.Drawing.Size(336, 19)
        Me.yatin.TabIndex = 0
        Me.yatin.Text = "0"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label1.Location = New System.Drawing.Point(24, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(704, 32)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "NYUKYO EXPRESS 7Step Edition "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "入居費用計算プログラム"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Button1.Location = New System.Drawing.Point(8, 288)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(720, 40)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "★入居費用を計算する★"
        '
        'kekka
        '
        Me.kekka.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.kekka.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kekka.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.kekka.Location = New System.Drawing.Point(8, 336)
        Me.kekka.Name = "kekka"
        Me.kekka.Size = New System.Drawing.Size(592, 40)
        Me.kekka.TabIndex = 6
        '
        'tmp1
        '
        Me.tmp1.Location = New System.Drawing.Point(8, 336)
        Me.tmp1.Name = "tmp1"
        Me.tmp1.Size = New System.Drawing.Size(40, 23)
        Me.tmp1.TabIndex = 7
        Me.tmp1.Text = "Label4"
        '
        'tmp2
        '
        Me.tmp2.Location = New System.Drawing.Point(56, 336)
        Me.tmp2.Name = "tmp2"
        Me.tmp2.Size = New System.Drawing.Size(40, 23)
        Me.tmp2.TabIndex = 8
        Me.tmp2.Text = "Label5"
        '
        'tmp3
        '
        Me.tmp3.Location = New System.Drawing.Point(104, 336)
        Me.tmp3.Name = "tmp3"
        Me.tmp3.Size = New System.Drawing.Size(40, 23)
        Me.tmp3.TabIndex = 9
        Me.tmp3.Text = "Label6"
        '
        'tmp4
        '
        Me.tmp4.Location = New System.Drawing.Point(152, 336)
        Me.tmp4.Name = "tmp4"
        Me.tmp4.Size = New System.Drawing.Size(40, 23)
        Me.tmp4.TabIndex = 9
        Me.tmp4.Text = "Label6"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(152, 336)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 23)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Label6"
        '
        'tmp5
        '
        Me.tmp5.Location = New System.Drawing.Point(200, 336)
        Me.tmp5.Name = "tmp5"
        Me.tmp5.Size = New System.Drawing.Size(40, 23)
        Me.tmp5.TabIndex = 9
        Me.tmp5.Text = "Label6"
        '
        'tmp6
        '
        Me.tmp6.Location = New System.Drawing.Point(8, 336)
        Me.tmp6.Name = "tmp6"
        Me.tmp6.Size = New System.Drawing.Size(40, 23)
        Me.tmp6.TabIndex = 7
        Me.tmp6.Text = "tmp6"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Control
        Me.Label3.Location = New System.Drawing.Point(608, 336)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 48)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "円　　　　必要です。"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label4.Location = New System.Drawing.Point(0, 480)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(368, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "※最初の家賃は含まれていません。初期費用のみを計算しています。"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.SystemColors.Control
        Me.Label6.Location = New System.Drawing.Point(264, 504)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "(C)RalleNor Inc."
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label7.Location = New System.Drawing.Point(0, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(360, 40)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "日本語訳：入居超特急"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4})
        Me.MenuItem1.Text = "入居メニュー(&M)"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        Me.MenuItem4.Text = "プログラムを終了する(&X)"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3})
        Me.MenuItem2.Text = "バージョン(&V)"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.Text = "バージョン情報(&B)"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.hoken)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox6.Location = New System.Drawing.Point(384, 184)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(352, 40)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "⑥保険料（火災保険、損害保険など）はいくらかかりますか？"
        '
        'hoken
        '
        Me.hoken.Location = New System.Drawing.Point(8, 16)
        Me.hoken.Name = "hoken"
        Me.hoken.Size = New System.Drawing.Size(328, 19)
        Me.hoken.TabIndex = 0
        Me.hoken.Text = "0"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.sonota)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox7.Location = New System.Drawing.Point(384, 232)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(352, 40)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "⑦そのほかにかかる費用がありましたら、入力してください。"
        '
        'sonota
        '
        Me.sonota.Location = New System.Drawing.Point(8, 16)
        Me.sonota.Name = "sonota"
        Me.sonota.Size = New System.Drawing.Size(328, 19)
        Me.sonota.TabIndex = 0
        Me.sonota.Text = "0"
        '
        'atmp
        '
        Me.atmp.Location = New System.Drawing.Point(616, 352)
        Me.atmp.Name = "atmp"
        Me.atmp.TabIndex = 14
        Me.atmp.Text = "TextBox1"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ClientSize = New System.Drawing.Size(744, 393)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.kekka)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.siki3)
        Me.Controls.Add(Me.siki1)
        Me.Controls.Add(Me.siki5)
        Me.Controls.Add(Me.siki2)
        Me.Controls.Add(Me.siki6)
        Me.Controls.Add(Me.siki4)
        Me.Controls.Add(Me.siki0)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.tmp4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tmp5)
        Me.Controls.Add(Me.tmp2)
        Me.Controls.Add(Me.tmp3)
        Me.Controls.Add(Me.tmp1)
        Me.Controls.Add(Me.tmp6)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.atmp)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "NYUKYO EXPRESS 7Step Edition"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
