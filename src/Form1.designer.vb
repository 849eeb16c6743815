Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.pictureBox42 = New System.Windows.Forms.PictureBox()
        Me.numericArrangedRooey = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox41 = New System.Windows.Forms.PictureBox()
        Me.numericInitialRooey = New System.Windows.Forms.NumericUpDown()
        Me.comboBoxArrangedPreset = New System.Windows.Forms.ComboBox()
        Me.label12 = New System.Windows.Forms.Label()
        Me.pictureBox21 = New System.Windows.Forms.PictureBox()
        Me.numericArranged20 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox22 = New System.Windows.Forms.PictureBox()
        Me.numericArranged19 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox23 = New System.Windows.Forms.PictureBox()
        Me.numericArranged18 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox24 = New System.Windows.Forms.PictureBox()
        Me.numericArranged17 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox25 = New System.Windows.Forms.PictureBox()
        Me.numericArranged16 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox26 = New System.Windows.Forms.PictureBox()
        Me.numericArranged15 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox27 = New System.Windows.Forms.PictureBox()
        Me.numericArranged14 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox28 = New System.Windows.Forms.PictureBox()
        Me.numericArranged13 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox29 = New System.Windows.Forms.PictureBox()
        Me.numericArranged12 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox30 = New System.Windows.Forms.PictureBox()
        Me.numericArranged11 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox31 = New System.Windows.Forms.PictureBox()
        Me.numericArranged10 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox32 = New System.Windows.Forms.PictureBox()
        Me.numericArranged9 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox33 = New System.Windows.Forms.PictureBox()
        Me.numericArranged8 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox34 = New System.Windows.Forms.PictureBox()
        Me.numericArranged7 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox35 = New System.Windows.Forms.PictureBox()
        Me.numericArranged6 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox36 = New System.Windows.Forms.PictureBox()
        Me.numericArranged5 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox37 = New System.Windows.Forms.PictureBox()
        Me.numericArranged4 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox38 = New System.Windows.Forms.PictureBox()
        Me.numericArranged3 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox39 = New System.Windows.Forms.PictureBox()
        Me.numericArranged2 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox40 = New System.Windows.Forms.PictureBox()
        Me.numericArranged1 = New System.Windows.Forms.NumericUpDown()
        Me.label13 = New System.Windows.Forms.Label()
        Me.comboBoxInitialPreset = New System.Windows.Forms.ComboBox()
        Me.label11 = New System.Windows.Forms.Label()
        Me.pictureBox17 = New System.Windows.Forms.PictureBox()
        Me.numericInitial20 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox18 = New System.Windows.Forms.PictureBox()
        Me.numericInitial19 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox19 = New System.Windows.Forms.PictureBox()
        Me.numericInitial18 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox20 = New System.Windows.Forms.PictureBox()
        Me.numericInitial17 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox13 = New System.Windows.Forms.PictureBox()
        Me.numericInitial16 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox14 = New System.Windows.Forms.PictureBox()
        Me.numericInitial15 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox15 = New System.Windows.Forms.PictureBox()
        Me.numericInitial14 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox16 = New System.Windows.Forms.PictureBox()
        Me.numericInitial13 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox9 = New System.Windows.Forms.PictureBox()
        Me.numericInitial12 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox10 = New System.Windows.Forms.PictureBox()
        Me.numericInitial11 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox11 = New System.Windows.Forms.PictureBox()
        Me.numericInitial10 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox12 = New System.Windows.Forms.PictureBox()
        Me.numericInitial9 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox5 = New System.Windows.Forms.PictureBox()
        Me.numericInitial8 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox6 = New System.Windows.Forms.PictureBox()
        Me.numericInitial7 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox7 = New System.Windows.Forms.PictureBox()
        Me.numericInitial6 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox8 = New System.Windows.Forms.PictureBox()
        Me.numericInitial5 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox4 = New System.Windows.Forms.PictureBox()
        Me.numericInitial4 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox3 = New System.Windows.Forms.PictureBox()
        Me.numericInitial3 = New System.Windows.Forms.NumericUpDown()
        Me.pictureBox2 = New System.Windows.Forms.PictureBox()
        Me.numericInitial2 = New System.Windows.Forms.NumericUpDown()
        Me.labelSoftBlock = New System.Windows.Forms.Label()
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        Me.label10 = New System.Windows.Forms.Label()
        Me.numericInitial1 = New System.Windows.Forms.NumericUpDown()
        Me.label9 = New System.Windows.Forms.Label()
        Me.label8 = New System.Windows.Forms.Label()
        Me.comboBoxMusic = New System.Windows.Forms.ComboBox()
        Me.label7 = New System.Windows.Forms.Label()
        Me.label6 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.comboBoxPicture = New System.Windows.Forms.ComboBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.labelSelected = New System.Windows.Forms.Label()
        Me.comboBoxCurtainFire = New System.Windows.Forms.ComboBox()
        Me.comboBoxRest = New System.Windows.Forms.ComboBox()
        Me.comboBoxRule = New System.Windows.Forms.ComboBox()
        Me.comboBoxDensity = New System.Windows.Forms.ComboBox()
        Me.pictureBoxSelected = New System.Windows.Forms.PictureBox()
        Me.buttonField18 = New System.Windows.Forms.Button()
        Me.buttonField17 = New System.Windows.Forms.Button()
        Me.buttonField16 = New System.Windows.Forms.Button()
        Me.buttonField15 = New System.Windows.Forms.Button()
        Me.buttonField14 = New System.Windows.Forms.Button()
        Me.buttonField13 = New System.Windows.Forms.Button()
        Me.buttonField12 = New System.Windows.Forms.Button()
        Me.buttonField11 = New System.Windows.Forms.Button()
        Me.buttonField10 = New System.Windows.Forms.Button()
        Me.buttonField9 = New System.Windows.Forms.Button()
        Me.buttonField8 = New System.Windows.Forms.Button()
        Me.buttonField7 = New System.Windows.Forms.Button()
        Me.buttonField6 = New System.Windows.Forms.Button()
        Me.buttonField5 = New System.Windows.Forms.Button()
        Me.buttonField4 = New System.Windows.Forms.Button()
        Me.buttonField3 = New System.Windows.Forms.Button()
        Me.buttonField2 = New System.Windows.Forms.Button()
        Me.buttonField1 = New System.Windows.Forms.Button()
        Me.buttonReload = New System.Windows.Forms.Button()
        Me.buttonPaste = New System.Windows.Forms.Button()
        Me.buttonCopy = New System.Windows.Forms.Button()
        Me.buttonUndo = New System.Windows.Forms.Button()
        Me.buttonSave = New System.Windows.Forms.Button()
        Me.label2 = New System.Windows.Forms.Label()
        Me.comboBoxPrimal = New System.Windows.Forms.ComboBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.comboBoxField = New System.Windows.Forms.ComboBox()
        Me.pictureBoxMain = New System.Windows.Forms.PictureBox()
        Me.LabelItemSum = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LabelArrangedItemName = New System.Windows.Forms.Label()
        Me.LabelInitialItemName = New System.Windows.Forms.Label()
        Me.LabelRooey = New System.Windows.Forms.Label()
        Me.ComboBoxRooey = New System.Windows.Forms.ComboBox()
        Me.ComboBoxSkull = New System.Windows.Forms.ComboBox()
        Me.LabelSkull = New System.Windows.Forms.Label()
        Me.ComboBoxNoBomb = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBoxSkullAR = New System.Windows.Forms.ComboBox()
        Me.LabelSkullAR = New System.Windows.Forms.Label()
        Me.ComboBoxRooeyAR = New System.Windows.Forms.ComboBox()
        Me.LabelRooeyAR = New System.Windows.Forms.Label()
        Me.ComboBoxItemFix = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.numericArranged22 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.numericArranged21 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.numericInitial22 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.numericInitial21 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxShuffle = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.buttonField20 = New System.Windows.Forms.Button()
        Me.buttonField19 = New System.Windows.Forms.Button()
        Me.LabelPresetItem = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.numericArranged23 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.numericInitial23 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxMiso = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBoxSuddenDeath = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        CType(Me.pictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArrangedRooey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitialRooey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericArranged23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericInitial23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pictureBox42
        '
        Me.pictureBox42.BackgroundImage = CType(resources.GetObject("pictureBox42.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox42.Location = New System.Drawing.Point(376, 484)
        Me.pictureBox42.Name = "pictureBox42"
        Me.pictureBox42.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox42.TabIndex = 278
        Me.pictureBox42.TabStop = False
        '
        'numericArrangedRooey
        '
        Me.numericArrangedRooey.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArrangedRooey.Location = New System.Drawing.Point(406, 484)
        Me.numericArrangedRooey.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArrangedRooey.Name = "numericArrangedRooey"
        Me.numericArrangedRooey.Size = New System.Drawing.Size(44, 24)
        Me.numericArrangedRooey.TabIndex = 273
        Me.numericArrangedRooey.Tag = "-2"
        '
        'pictureBox41
        '
        Me.pictureBox41.BackgroundImage = CType(resources.GetObject("pictureBox41.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox41.Location = New System.Drawing.Point(15, 484)
        Me.pictureBox41.Name = "pictureBox41"
        Me.pictureBox41.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox41.TabIndex = 277
        Me.pictureBox41.TabStop = False
        '
        'numericInitialRooey
        '
        Me.numericInitialRooey.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitialRooey.Location = New System.Drawing.Point(45, 484)
        Me.numericInitialRooey.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitialRooey.Name = "numericInitialRooey"
        Me.numericInitialRooey.Size = New System.Drawing.Size(44, 24)
        Me.numericInitialRooey.TabIndex = 229
        Me.numericInitialRooey.Tag = "-2"
        '
        'comboBoxArrangedPreset
        '
        Me.comboBoxArrangedPreset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxArrangedPreset.FormattingEnabled = True
        Me.comboBoxArrangedPreset.Items.AddRange(New Object() {"ベーシック", "バラエティ", "ストイック", "インストール", "スピードレス", "フルボム(少なめ)", "キック", "オールインワン", "何もなし"})
        Me.comboBoxArrangedPreset.Location = New System.Drawing.Point(566, 301)
        Me.comboBoxArrangedPreset.Name = "comboBoxArrangedPreset"
        Me.comboBoxArrangedPreset.Size = New System.Drawing.Size(124, 20)
        Me.comboBoxArrangedPreset.TabIndex = 276
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Location = New System.Drawing.Point(514, 304)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(46, 12)
        Me.label12.TabIndex = 275
        Me.label12.Text = "プリセット"
        '
        'pictureBox21
        '
        Me.pictureBox21.BackgroundImage = CType(resources.GetObject("pictureBox21.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox21.Location = New System.Drawing.Point(616, 454)
        Me.pictureBox21.Name = "pictureBox21"
        Me.pictureBox21.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox21.TabIndex = 274
        Me.pictureBox21.TabStop = False
        '
        'numericArranged20
        '
        Me.numericArranged20.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged20.Location = New System.Drawing.Point(646, 454)
        Me.numericArranged20.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged20.Name = "numericArranged20"
        Me.numericArranged20.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged20.TabIndex = 272
        Me.numericArranged20.Tag = "21"
        '
        'pictureBox22
        '
        Me.pictureBox22.BackgroundImage = CType(resources.GetObject("pictureBox22.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox22.Location = New System.Drawing.Point(536, 454)
        Me.pictureBox22.Name = "pictureBox22"
        Me.pictureBox22.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox22.TabIndex = 271
        Me.pictureBox22.TabStop = False
        '
        'numericArranged19
        '
        Me.numericArranged19.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged19.Location = New System.Drawing.Point(566, 454)
        Me.numericArranged19.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged19.Name = "numericArranged19"
        Me.numericArranged19.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged19.TabIndex = 270
        Me.numericArranged19.Tag = "20"
        '
        'pictureBox23
        '
        Me.pictureBox23.BackgroundImage = CType(resources.GetObject("pictureBox23.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox23.Location = New System.Drawing.Point(456, 454)
        Me.pictureBox23.Name = "pictureBox23"
        Me.pictureBox23.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox23.TabIndex = 269
        Me.pictureBox23.TabStop = False
        '
        'numericArranged18
        '
        Me.numericArranged18.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged18.Location = New System.Drawing.Point(486, 454)
        Me.numericArranged18.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged18.Name = "numericArranged18"
        Me.numericArranged18.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged18.TabIndex = 268
        Me.numericArranged18.Tag = "18"
        '
        'pictureBox24
        '
        Me.pictureBox24.BackgroundImage = CType(resources.GetObject("pictureBox24.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox24.Location = New System.Drawing.Point(376, 454)
        Me.pictureBox24.Name = "pictureBox24"
        Me.pictureBox24.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox24.TabIndex = 267
        Me.pictureBox24.TabStop = False
        '
        'numericArranged17
        '
        Me.numericArranged17.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged17.Location = New System.Drawing.Point(406, 454)
        Me.numericArranged17.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged17.Name = "numericArranged17"
        Me.numericArranged17.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged17.TabIndex = 266
        Me.numericArranged17.Tag = "17"
        '
        'pictureBox25
        '
        Me.pictureBox25.BackgroundImage = CType(resources.GetObject("pictureBox25.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox25.Location = New System.Drawing.Point(616, 424)
        Me.pictureBox25.Name = "pictureBox25"
        Me.pictureBox25.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox25.TabIndex = 265
        Me.pictureBox25.TabStop = False
        '
        'numericArranged16
        '
        Me.numericArranged16.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged16.Location = New System.Drawing.Point(646, 424)
        Me.numericArranged16.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged16.Name = "numericArranged16"
        Me.numericArranged16.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged16.TabIndex = 264
        Me.numericArranged16.Tag = "16"
        '
        'pictureBox26
        '
        Me.pictureBox26.BackgroundImage = CType(resources.GetObject("pictureBox26.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox26.Location = New System.Drawing.Point(536, 424)
        Me.pictureBox26.Name = "pictureBox26"
        Me.pictureBox26.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox26.TabIndex = 263
        Me.pictureBox26.TabStop = False
        '
        'numericArranged15
        '
        Me.numericArranged15.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged15.Location = New System.Drawing.Point(566, 424)
        Me.numericArranged15.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged15.Name = "numericArranged15"
        Me.numericArranged15.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged15.TabIndex = 262
        Me.numericArranged15.Tag = "15"
        '
        'pictureBox27
        '
        Me.pictureBox27.BackgroundImage = CType(resources.GetObject("pictureBox27.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox27.Location = New System.Drawing.Point(456, 424)
        Me.pictureBox27.Name = "pictureBox27"
        Me.pictureBox27.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox27.TabIndex = 261
        Me.pictureBox27.TabStop = False
        '
        'numericArranged14
        '
        Me.numericArranged14.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged14.Location = New System.Drawing.Point(486, 424)
        Me.numericArranged14.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged14.Name = "numericArranged14"
        Me.numericArranged14.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged14.TabIndex = 260
        Me.numericArranged14.Tag = "14"
        '
        'pictureBox28
        '
        Me.pictureBox28.BackgroundImage = CType(resources.GetObject("pictureBox28.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox28.Location = New System.Drawing.Point(376, 424)
        Me.pictureBox28.Name = "pictureBox28"
        Me.pictureBox28.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox28.TabIndex = 259
        Me.pictureBox28.TabStop = False
        '
        'numericArranged13
        '
        Me.numericArranged13.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged13.Location = New System.Drawing.Point(406, 424)
        Me.numericArranged13.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged13.Name = "numericArranged13"
        Me.numericArranged13.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged13.TabIndex = 258
        Me.numericArranged13.Tag = "13"
        '
        'pictureBox29
        '
        Me.pictureBox29.BackgroundImage = CType(resources.GetObject("pictureBox29.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox29.Location = New System.Drawing.Point(616, 394)
        Me.pictureBox29.Name = "pictureBox29"
        Me.pictureBox29.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox29.TabIndex = 257
        Me.pictureBox29.TabStop = False
        '
        'numericArranged12
        '
        Me.numericArranged12.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged12.Location = New System.Drawing.Point(646, 394)
        Me.numericArranged12.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged12.Name = "numericArranged12"
        Me.numericArranged12.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged12.TabIndex = 256
        Me.numericArranged12.Tag = "12"
        '
        'pictureBox30
        '
        Me.pictureBox30.BackgroundImage = CType(resources.GetObject("pictureBox30.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox30.Location = New System.Drawing.Point(536, 394)
        Me.pictureBox30.Name = "pictureBox30"
        Me.pictureBox30.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox30.TabIndex = 255
        Me.pictureBox30.TabStop = False
        '
        'numericArranged11
        '
        Me.numericArranged11.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged11.Location = New System.Drawing.Point(566, 394)
        Me.numericArranged11.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged11.Name = "numericArranged11"
        Me.numericArranged11.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged11.TabIndex = 254
        Me.numericArranged11.Tag = "11"
        '
        'pictureBox31
        '
        Me.pictureBox31.BackgroundImage = CType(resources.GetObject("pictureBox31.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox31.Location = New System.Drawing.Point(456, 394)
        Me.pictureBox31.Name = "pictureBox31"
        Me.pictureBox31.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox31.TabIndex = 253
        Me.pictureBox31.TabStop = False
        '
        'numericArranged10
        '
        Me.numericArranged10.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged10.Location = New System.Drawing.Point(486, 394)
        Me.numericArranged10.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged10.Name = "numericArranged10"
        Me.numericArranged10.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged10.TabIndex = 252
        Me.numericArranged10.Tag = "10"
        '
        'pictureBox32
        '
        Me.pictureBox32.BackgroundImage = CType(resources.GetObject("pictureBox32.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox32.Location = New System.Drawing.Point(376, 394)
        Me.pictureBox32.Name = "pictureBox32"
        Me.pictureBox32.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox32.TabIndex = 251
        Me.pictureBox32.TabStop = False
        '
        'numericArranged9
        '
        Me.numericArranged9.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged9.Location = New System.Drawing.Point(406, 394)
        Me.numericArranged9.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged9.Name = "numericArranged9"
        Me.numericArranged9.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged9.TabIndex = 250
        Me.numericArranged9.Tag = "9"
        '
        'pictureBox33
        '
        Me.pictureBox33.BackgroundImage = CType(resources.GetObject("pictureBox33.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox33.Location = New System.Drawing.Point(616, 364)
        Me.pictureBox33.Name = "pictureBox33"
        Me.pictureBox33.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox33.TabIndex = 249
        Me.pictureBox33.TabStop = False
        '
        'numericArranged8
        '
        Me.numericArranged8.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged8.Location = New System.Drawing.Point(646, 364)
        Me.numericArranged8.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged8.Name = "numericArranged8"
        Me.numericArranged8.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged8.TabIndex = 248
        Me.numericArranged8.Tag = "8"
        '
        'pictureBox34
        '
        Me.pictureBox34.BackgroundImage = CType(resources.GetObject("pictureBox34.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox34.Location = New System.Drawing.Point(536, 364)
        Me.pictureBox34.Name = "pictureBox34"
        Me.pictureBox34.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox34.TabIndex = 247
        Me.pictureBox34.TabStop = False
        '
        'numericArranged7
        '
        Me.numericArranged7.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged7.Location = New System.Drawing.Point(566, 364)
        Me.numericArranged7.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged7.Name = "numericArranged7"
        Me.numericArranged7.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged7.TabIndex = 246
        Me.numericArranged7.Tag = "7"
        '
        'pictureBox35
        '
        Me.pictureBox35.BackgroundImage = CType(resources.GetObject("pictureBox35.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox35.Location = New System.Drawing.Point(456, 364)
        Me.pictureBox35.Name = "pictureBox35"
        Me.pictureBox35.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox35.TabIndex = 245
        Me.pictureBox35.TabStop = False
        '
        'numericArranged6
        '
        Me.numericArranged6.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged6.Location = New System.Drawing.Point(486, 364)
        Me.numericArranged6.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged6.Name = "numericArranged6"
        Me.numericArranged6.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged6.TabIndex = 244
        Me.numericArranged6.Tag = "6"
        '
        'pictureBox36
        '
        Me.pictureBox36.BackgroundImage = CType(resources.GetObject("pictureBox36.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox36.Location = New System.Drawing.Point(376, 364)
        Me.pictureBox36.Name = "pictureBox36"
        Me.pictureBox36.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox36.TabIndex = 243
        Me.pictureBox36.TabStop = False
        '
        'numericArranged5
        '
        Me.numericArranged5.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged5.Location = New System.Drawing.Point(406, 364)
        Me.numericArranged5.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged5.Name = "numericArranged5"
        Me.numericArranged5.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged5.TabIndex = 242
        Me.numericArranged5.Tag = "5"
        '
        'pictureBox37
        '
        Me.pictureBox37.BackgroundImage = CType(resources.GetObject("pictureBox37.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox37.Location = New System.Drawing.Point(616, 334)
        Me.pictureBox37.Name = "pictureBox37"
        Me.pictureBox37.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox37.TabIndex = 241
        Me.pictureBox37.TabStop = False
        '
        'numericArranged4
        '
        Me.numericArranged4.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged4.Location = New System.Drawing.Point(646, 334)
        Me.numericArranged4.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged4.Name = "numericArranged4"
        Me.numericArranged4.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged4.TabIndex = 240
        Me.numericArranged4.Tag = "4"
        '
        'pictureBox38
        '
        Me.pictureBox38.BackgroundImage = CType(resources.GetObject("pictureBox38.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox38.Location = New System.Drawing.Point(536, 334)
        Me.pictureBox38.Name = "pictureBox38"
        Me.pictureBox38.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox38.TabIndex = 239
        Me.pictureBox38.TabStop = False
        '
        'numericArranged3
        '
        Me.numericArranged3.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged3.Location = New System.Drawing.Point(566, 334)
        Me.numericArranged3.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged3.Name = "numericArranged3"
        Me.numericArranged3.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged3.TabIndex = 238
        Me.numericArranged3.Tag = "2"
        '
        'pictureBox39
        '
        Me.pictureBox39.BackgroundImage = CType(resources.GetObject("pictureBox39.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox39.Location = New System.Drawing.Point(456, 334)
        Me.pictureBox39.Name = "pictureBox39"
        Me.pictureBox39.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox39.TabIndex = 237
        Me.pictureBox39.TabStop = False
        '
        'numericArranged2
        '
        Me.numericArranged2.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged2.Location = New System.Drawing.Point(486, 334)
        Me.numericArranged2.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged2.Name = "numericArranged2"
        Me.numericArranged2.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged2.TabIndex = 236
        Me.numericArranged2.Tag = "1"
        '
        'pictureBox40
        '
        Me.pictureBox40.BackgroundImage = CType(resources.GetObject("pictureBox40.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox40.Location = New System.Drawing.Point(376, 334)
        Me.pictureBox40.Name = "pictureBox40"
        Me.pictureBox40.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox40.TabIndex = 235
        Me.pictureBox40.TabStop = False
        '
        'numericArranged1
        '
        Me.numericArranged1.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged1.Location = New System.Drawing.Point(406, 334)
        Me.numericArranged1.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged1.Name = "numericArranged1"
        Me.numericArranged1.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged1.TabIndex = 234
        Me.numericArranged1.Tag = "0"
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Location = New System.Drawing.Point(375, 304)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(110, 12)
        Me.label13.TabIndex = 233
        Me.label13.Text = "フィールド配置アイテム"
        '
        'comboBoxInitialPreset
        '
        Me.comboBoxInitialPreset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxInitialPreset.FormattingEnabled = True
        Me.comboBoxInitialPreset.Items.AddRange(New Object() {"何もなし", "スピード最大", "爆弾いっぱい", "回避系"})
        Me.comboBoxInitialPreset.Location = New System.Drawing.Point(205, 301)
        Me.comboBoxInitialPreset.Name = "comboBoxInitialPreset"
        Me.comboBoxInitialPreset.Size = New System.Drawing.Size(124, 20)
        Me.comboBoxInitialPreset.TabIndex = 232
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(153, 304)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(46, 12)
        Me.label11.TabIndex = 231
        Me.label11.Text = "プリセット"
        '
        'pictureBox17
        '
        Me.pictureBox17.BackgroundImage = CType(resources.GetObject("pictureBox17.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox17.Location = New System.Drawing.Point(255, 454)
        Me.pictureBox17.Name = "pictureBox17"
        Me.pictureBox17.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox17.TabIndex = 230
        Me.pictureBox17.TabStop = False
        '
        'numericInitial20
        '
        Me.numericInitial20.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial20.Location = New System.Drawing.Point(285, 454)
        Me.numericInitial20.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial20.Name = "numericInitial20"
        Me.numericInitial20.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial20.TabIndex = 228
        Me.numericInitial20.Tag = "21"
        '
        'pictureBox18
        '
        Me.pictureBox18.BackgroundImage = CType(resources.GetObject("pictureBox18.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox18.Location = New System.Drawing.Point(175, 454)
        Me.pictureBox18.Name = "pictureBox18"
        Me.pictureBox18.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox18.TabIndex = 227
        Me.pictureBox18.TabStop = False
        '
        'numericInitial19
        '
        Me.numericInitial19.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial19.Location = New System.Drawing.Point(205, 454)
        Me.numericInitial19.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial19.Name = "numericInitial19"
        Me.numericInitial19.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial19.TabIndex = 226
        Me.numericInitial19.Tag = "20"
        '
        'pictureBox19
        '
        Me.pictureBox19.BackgroundImage = CType(resources.GetObject("pictureBox19.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox19.Location = New System.Drawing.Point(95, 454)
        Me.pictureBox19.Name = "pictureBox19"
        Me.pictureBox19.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox19.TabIndex = 225
        Me.pictureBox19.TabStop = False
        '
        'numericInitial18
        '
        Me.numericInitial18.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial18.Location = New System.Drawing.Point(125, 454)
        Me.numericInitial18.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial18.Name = "numericInitial18"
        Me.numericInitial18.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial18.TabIndex = 224
        Me.numericInitial18.Tag = "18"
        '
        'pictureBox20
        '
        Me.pictureBox20.BackgroundImage = CType(resources.GetObject("pictureBox20.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox20.Location = New System.Drawing.Point(15, 454)
        Me.pictureBox20.Name = "pictureBox20"
        Me.pictureBox20.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox20.TabIndex = 223
        Me.pictureBox20.TabStop = False
        '
        'numericInitial17
        '
        Me.numericInitial17.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial17.Location = New System.Drawing.Point(45, 454)
        Me.numericInitial17.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial17.Name = "numericInitial17"
        Me.numericInitial17.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial17.TabIndex = 222
        Me.numericInitial17.Tag = "17"
        '
        'pictureBox13
        '
        Me.pictureBox13.BackgroundImage = CType(resources.GetObject("pictureBox13.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox13.Location = New System.Drawing.Point(255, 424)
        Me.pictureBox13.Name = "pictureBox13"
        Me.pictureBox13.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox13.TabIndex = 221
        Me.pictureBox13.TabStop = False
        '
        'numericInitial16
        '
        Me.numericInitial16.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial16.Location = New System.Drawing.Point(285, 424)
        Me.numericInitial16.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numericInitial16.Name = "numericInitial16"
        Me.numericInitial16.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial16.TabIndex = 220
        Me.numericInitial16.Tag = "16"
        '
        'pictureBox14
        '
        Me.pictureBox14.BackgroundImage = CType(resources.GetObject("pictureBox14.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox14.Location = New System.Drawing.Point(175, 424)
        Me.pictureBox14.Name = "pictureBox14"
        Me.pictureBox14.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox14.TabIndex = 219
        Me.pictureBox14.TabStop = False
        '
        'numericInitial15
        '
        Me.numericInitial15.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial15.Location = New System.Drawing.Point(205, 424)
        Me.numericInitial15.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial15.Name = "numericInitial15"
        Me.numericInitial15.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial15.TabIndex = 218
        Me.numericInitial15.Tag = "15"
        '
        'pictureBox15
        '
        Me.pictureBox15.BackgroundImage = CType(resources.GetObject("pictureBox15.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox15.Location = New System.Drawing.Point(95, 424)
        Me.pictureBox15.Name = "pictureBox15"
        Me.pictureBox15.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox15.TabIndex = 217
        Me.pictureBox15.TabStop = False
        '
        'numericInitial14
        '
        Me.numericInitial14.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial14.Location = New System.Drawing.Point(125, 424)
        Me.numericInitial14.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial14.Name = "numericInitial14"
        Me.numericInitial14.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial14.TabIndex = 216
        Me.numericInitial14.Tag = "14"
        '
        'pictureBox16
        '
        Me.pictureBox16.BackgroundImage = CType(resources.GetObject("pictureBox16.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox16.Location = New System.Drawing.Point(15, 424)
        Me.pictureBox16.Name = "pictureBox16"
        Me.pictureBox16.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox16.TabIndex = 215
        Me.pictureBox16.TabStop = False
        '
        'numericInitial13
        '
        Me.numericInitial13.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial13.Location = New System.Drawing.Point(45, 424)
        Me.numericInitial13.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial13.Name = "numericInitial13"
        Me.numericInitial13.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial13.TabIndex = 214
        Me.numericInitial13.Tag = "13"
        '
        'pictureBox9
        '
        Me.pictureBox9.BackgroundImage = CType(resources.GetObject("pictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox9.Location = New System.Drawing.Point(255, 394)
        Me.pictureBox9.Name = "pictureBox9"
        Me.pictureBox9.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox9.TabIndex = 213
        Me.pictureBox9.TabStop = False
        '
        'numericInitial12
        '
        Me.numericInitial12.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial12.Location = New System.Drawing.Point(285, 394)
        Me.numericInitial12.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial12.Name = "numericInitial12"
        Me.numericInitial12.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial12.TabIndex = 212
        Me.numericInitial12.Tag = "12"
        '
        'pictureBox10
        '
        Me.pictureBox10.BackgroundImage = CType(resources.GetObject("pictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox10.Location = New System.Drawing.Point(175, 394)
        Me.pictureBox10.Name = "pictureBox10"
        Me.pictureBox10.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox10.TabIndex = 211
        Me.pictureBox10.TabStop = False
        '
        'numericInitial11
        '
        Me.numericInitial11.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial11.Location = New System.Drawing.Point(205, 394)
        Me.numericInitial11.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial11.Name = "numericInitial11"
        Me.numericInitial11.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial11.TabIndex = 210
        Me.numericInitial11.Tag = "11"
        '
        'pictureBox11
        '
        Me.pictureBox11.BackgroundImage = CType(resources.GetObject("pictureBox11.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox11.Location = New System.Drawing.Point(95, 394)
        Me.pictureBox11.Name = "pictureBox11"
        Me.pictureBox11.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox11.TabIndex = 209
        Me.pictureBox11.TabStop = False
        '
        'numericInitial10
        '
        Me.numericInitial10.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial10.Location = New System.Drawing.Point(125, 394)
        Me.numericInitial10.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.numericInitial10.Name = "numericInitial10"
        Me.numericInitial10.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial10.TabIndex = 208
        Me.numericInitial10.Tag = "10"
        '
        'pictureBox12
        '
        Me.pictureBox12.BackgroundImage = CType(resources.GetObject("pictureBox12.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox12.Location = New System.Drawing.Point(15, 394)
        Me.pictureBox12.Name = "pictureBox12"
        Me.pictureBox12.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox12.TabIndex = 207
        Me.pictureBox12.TabStop = False
        '
        'numericInitial9
        '
        Me.numericInitial9.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial9.Location = New System.Drawing.Point(45, 394)
        Me.numericInitial9.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial9.Name = "numericInitial9"
        Me.numericInitial9.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial9.TabIndex = 206
        Me.numericInitial9.Tag = "9"
        '
        'pictureBox5
        '
        Me.pictureBox5.BackgroundImage = CType(resources.GetObject("pictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox5.Location = New System.Drawing.Point(255, 364)
        Me.pictureBox5.Name = "pictureBox5"
        Me.pictureBox5.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox5.TabIndex = 205
        Me.pictureBox5.TabStop = False
        '
        'numericInitial8
        '
        Me.numericInitial8.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial8.Location = New System.Drawing.Point(285, 364)
        Me.numericInitial8.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numericInitial8.Name = "numericInitial8"
        Me.numericInitial8.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial8.TabIndex = 204
        Me.numericInitial8.Tag = "8"
        '
        'pictureBox6
        '
        Me.pictureBox6.BackgroundImage = CType(resources.GetObject("pictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox6.Location = New System.Drawing.Point(175, 364)
        Me.pictureBox6.Name = "pictureBox6"
        Me.pictureBox6.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox6.TabIndex = 203
        Me.pictureBox6.TabStop = False
        '
        'numericInitial7
        '
        Me.numericInitial7.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial7.Location = New System.Drawing.Point(205, 364)
        Me.numericInitial7.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial7.Name = "numericInitial7"
        Me.numericInitial7.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial7.TabIndex = 202
        Me.numericInitial7.Tag = "7"
        '
        'pictureBox7
        '
        Me.pictureBox7.BackgroundImage = CType(resources.GetObject("pictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox7.Location = New System.Drawing.Point(95, 364)
        Me.pictureBox7.Name = "pictureBox7"
        Me.pictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox7.TabIndex = 201
        Me.pictureBox7.TabStop = False
        '
        'numericInitial6
        '
        Me.numericInitial6.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial6.Location = New System.Drawing.Point(125, 364)
        Me.numericInitial6.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial6.Name = "numericInitial6"
        Me.numericInitial6.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial6.TabIndex = 200
        Me.numericInitial6.Tag = "6"
        '
        'pictureBox8
        '
        Me.pictureBox8.BackgroundImage = CType(resources.GetObject("pictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox8.Location = New System.Drawing.Point(15, 364)
        Me.pictureBox8.Name = "pictureBox8"
        Me.pictureBox8.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox8.TabIndex = 199
        Me.pictureBox8.TabStop = False
        '
        'numericInitial5
        '
        Me.numericInitial5.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial5.Location = New System.Drawing.Point(45, 364)
        Me.numericInitial5.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numericInitial5.Name = "numericInitial5"
        Me.numericInitial5.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial5.TabIndex = 198
        Me.numericInitial5.Tag = "5"
        '
        'pictureBox4
        '
        Me.pictureBox4.BackgroundImage = CType(resources.GetObject("pictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox4.Location = New System.Drawing.Point(255, 334)
        Me.pictureBox4.Name = "pictureBox4"
        Me.pictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox4.TabIndex = 197
        Me.pictureBox4.TabStop = False
        '
        'numericInitial4
        '
        Me.numericInitial4.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial4.Location = New System.Drawing.Point(285, 334)
        Me.numericInitial4.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numericInitial4.Name = "numericInitial4"
        Me.numericInitial4.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial4.TabIndex = 196
        Me.numericInitial4.Tag = "4"
        '
        'pictureBox3
        '
        Me.pictureBox3.BackgroundImage = CType(resources.GetObject("pictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox3.Location = New System.Drawing.Point(175, 334)
        Me.pictureBox3.Name = "pictureBox3"
        Me.pictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox3.TabIndex = 195
        Me.pictureBox3.TabStop = False
        '
        'numericInitial3
        '
        Me.numericInitial3.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial3.Location = New System.Drawing.Point(205, 334)
        Me.numericInitial3.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numericInitial3.Name = "numericInitial3"
        Me.numericInitial3.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial3.TabIndex = 194
        Me.numericInitial3.Tag = "2"
        '
        'pictureBox2
        '
        Me.pictureBox2.BackgroundImage = CType(resources.GetObject("pictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox2.Location = New System.Drawing.Point(95, 334)
        Me.pictureBox2.Name = "pictureBox2"
        Me.pictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox2.TabIndex = 193
        Me.pictureBox2.TabStop = False
        '
        'numericInitial2
        '
        Me.numericInitial2.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial2.Location = New System.Drawing.Point(125, 334)
        Me.numericInitial2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numericInitial2.Name = "numericInitial2"
        Me.numericInitial2.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial2.TabIndex = 192
        Me.numericInitial2.Tag = "1"
        '
        'labelSoftBlock
        '
        Me.labelSoftBlock.AutoSize = True
        Me.labelSoftBlock.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.labelSoftBlock.Location = New System.Drawing.Point(645, 220)
        Me.labelSoftBlock.Name = "labelSoftBlock"
        Me.labelSoftBlock.Size = New System.Drawing.Size(19, 19)
        Me.labelSoftBlock.TabIndex = 191
        Me.labelSoftBlock.Text = "0"
        '
        'pictureBox1
        '
        Me.pictureBox1.BackgroundImage = CType(resources.GetObject("pictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.pictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBox1.Location = New System.Drawing.Point(15, 334)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.pictureBox1.TabIndex = 190
        Me.pictureBox1.TabStop = False
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(531, 226)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(99, 12)
        Me.label10.TabIndex = 189
        Me.label10.Text = "平均ソフトブロック数"
        '
        'numericInitial1
        '
        Me.numericInitial1.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial1.Location = New System.Drawing.Point(45, 334)
        Me.numericInitial1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial1.Name = "numericInitial1"
        Me.numericInitial1.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial1.TabIndex = 188
        Me.numericInitial1.Tag = "0"
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(14, 304)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(90, 12)
        Me.label9.TabIndex = 187
        Me.label9.Text = "初期所持アイテム"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(520, 175)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(30, 12)
        Me.label8.TabIndex = 186
        Me.label8.Text = "BGM"
        '
        'comboBoxMusic
        '
        Me.comboBoxMusic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxMusic.FormattingEnabled = True
        Me.comboBoxMusic.Items.AddRange(New Object() {"上海爆弾屋", "爆弾妖怪の山", "ルーネイトボマー", "霊知の爆弾信仰", "有頂点火", "爆弾帰航", "ブラステッドアッシュ", "懐かしき東方の火", "スカイボンバー", "幽雅に咲かせ、墨染の花火", "ラクトボマー～爆弾密室", "爆弾魔達の舞踏会", "天空の火花の都", "東方爆弾小町", "BGMなし"})
        Me.comboBoxMusic.Location = New System.Drawing.Point(522, 191)
        Me.comboBoxMusic.Name = "comboBoxMusic"
        Me.comboBoxMusic.Size = New System.Drawing.Size(168, 20)
        Me.comboBoxMusic.TabIndex = 179
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(520, 150)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(53, 12)
        Me.label7.TabIndex = 185
        Me.label7.Text = "自動弾幕"
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(520, 124)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(29, 12)
        Me.label6.TabIndex = 184
        Me.label6.Text = "残機"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(520, 98)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(35, 12)
        Me.label5.TabIndex = 183
        Me.label5.Text = "ルール"
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(520, 72)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(63, 12)
        Me.label4.TabIndex = 182
        Me.label4.Text = "ソフトブロック"
        '
        'comboBoxPicture
        '
        Me.comboBoxPicture.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxPicture.FormattingEnabled = True
        Me.comboBoxPicture.Items.AddRange(New Object() {"紅魔館前", "妖怪の山", "霧の湖", "灼熱地獄跡", "有頂天", "無縁塚", "迷いの竹林", "人間の里", "高速浮遊船", "白玉楼", "大図書館", "魔法の森", "幽明結界", "博麗神社"})
        Me.comboBoxPicture.Location = New System.Drawing.Point(587, 43)
        Me.comboBoxPicture.Name = "comboBoxPicture"
        Me.comboBoxPicture.Size = New System.Drawing.Size(103, 20)
        Me.comboBoxPicture.TabIndex = 173
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(520, 46)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(29, 12)
        Me.label3.TabIndex = 181
        Me.label3.Text = "画像"
        '
        'labelSelected
        '
        Me.labelSelected.AutoSize = True
        Me.labelSelected.Location = New System.Drawing.Point(320, 73)
        Me.labelSelected.Name = "labelSelected"
        Me.labelSelected.Size = New System.Drawing.Size(29, 12)
        Me.labelSelected.TabIndex = 180
        Me.labelSelected.Text = "空白"
        '
        'comboBoxCurtainFire
        '
        Me.comboBoxCurtainFire.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxCurtainFire.FormattingEnabled = True
        Me.comboBoxCurtainFire.Items.AddRange(New Object() {"なし", "あり"})
        Me.comboBoxCurtainFire.Location = New System.Drawing.Point(587, 147)
        Me.comboBoxCurtainFire.Name = "comboBoxCurtainFire"
        Me.comboBoxCurtainFire.Size = New System.Drawing.Size(103, 20)
        Me.comboBoxCurtainFire.TabIndex = 178
        '
        'comboBoxRest
        '
        Me.comboBoxRest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxRest.FormattingEnabled = True
        Me.comboBoxRest.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.comboBoxRest.Location = New System.Drawing.Point(587, 121)
        Me.comboBoxRest.Name = "comboBoxRest"
        Me.comboBoxRest.Size = New System.Drawing.Size(103, 20)
        Me.comboBoxRest.TabIndex = 177
        '
        'comboBoxRule
        '
        Me.comboBoxRule.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxRule.FormattingEnabled = True
        Me.comboBoxRule.Items.AddRange(New Object() {"ノーマル", "パネル", "コレクト"})
        Me.comboBoxRule.Location = New System.Drawing.Point(587, 95)
        Me.comboBoxRule.Name = "comboBoxRule"
        Me.comboBoxRule.Size = New System.Drawing.Size(103, 20)
        Me.comboBoxRule.TabIndex = 176
        '
        'comboBoxDensity
        '
        Me.comboBoxDensity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxDensity.FormattingEnabled = True
        Me.comboBoxDensity.Items.AddRange(New Object() {"ぎっしり (100%)", "普通 (80%)", "少なめ (50%)", "スカスカ (25%)", "なし (0%)"})
        Me.comboBoxDensity.Location = New System.Drawing.Point(587, 69)
        Me.comboBoxDensity.Name = "comboBoxDensity"
        Me.comboBoxDensity.Size = New System.Drawing.Size(103, 20)
        Me.comboBoxDensity.TabIndex = 175
        '
        'pictureBoxSelected
        '
        Me.pictureBoxSelected.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pictureBoxSelected.Location = New System.Drawing.Point(278, 63)
        Me.pictureBoxSelected.Name = "pictureBoxSelected"
        Me.pictureBoxSelected.Size = New System.Drawing.Size(34, 34)
        Me.pictureBoxSelected.TabIndex = 174
        Me.pictureBoxSelected.TabStop = False
        '
        'buttonField18
        '
        Me.buttonField18.BackgroundImage = CType(resources.GetObject("buttonField18.BackgroundImage"), System.Drawing.Image)
        Me.buttonField18.Location = New System.Drawing.Point(468, 184)
        Me.buttonField18.Name = "buttonField18"
        Me.buttonField18.Size = New System.Drawing.Size(32, 32)
        Me.buttonField18.TabIndex = 172
        Me.buttonField18.Tag = "14"
        Me.buttonField18.UseVisualStyleBackColor = True
        '
        'buttonField17
        '
        Me.buttonField17.BackgroundImage = CType(resources.GetObject("buttonField17.BackgroundImage"), System.Drawing.Image)
        Me.buttonField17.Location = New System.Drawing.Point(430, 184)
        Me.buttonField17.Name = "buttonField17"
        Me.buttonField17.Size = New System.Drawing.Size(32, 32)
        Me.buttonField17.TabIndex = 171
        Me.buttonField17.Tag = "9"
        Me.buttonField17.UseVisualStyleBackColor = True
        '
        'buttonField16
        '
        Me.buttonField16.BackgroundImage = CType(resources.GetObject("buttonField16.BackgroundImage"), System.Drawing.Image)
        Me.buttonField16.Location = New System.Drawing.Point(392, 184)
        Me.buttonField16.Name = "buttonField16"
        Me.buttonField16.Size = New System.Drawing.Size(32, 32)
        Me.buttonField16.TabIndex = 170
        Me.buttonField16.Tag = "8"
        Me.buttonField16.UseVisualStyleBackColor = True
        '
        'buttonField15
        '
        Me.buttonField15.BackgroundImage = CType(resources.GetObject("buttonField15.BackgroundImage"), System.Drawing.Image)
        Me.buttonField15.Location = New System.Drawing.Point(354, 184)
        Me.buttonField15.Name = "buttonField15"
        Me.buttonField15.Size = New System.Drawing.Size(32, 32)
        Me.buttonField15.TabIndex = 169
        Me.buttonField15.Tag = "7"
        Me.buttonField15.UseVisualStyleBackColor = True
        '
        'buttonField14
        '
        Me.buttonField14.BackgroundImage = CType(resources.GetObject("buttonField14.BackgroundImage"), System.Drawing.Image)
        Me.buttonField14.Location = New System.Drawing.Point(316, 184)
        Me.buttonField14.Name = "buttonField14"
        Me.buttonField14.Size = New System.Drawing.Size(32, 32)
        Me.buttonField14.TabIndex = 168
        Me.buttonField14.Tag = "16"
        Me.buttonField14.UseVisualStyleBackColor = True
        '
        'buttonField13
        '
        Me.buttonField13.BackgroundImage = CType(resources.GetObject("buttonField13.BackgroundImage"), System.Drawing.Image)
        Me.buttonField13.Location = New System.Drawing.Point(278, 184)
        Me.buttonField13.Name = "buttonField13"
        Me.buttonField13.Size = New System.Drawing.Size(32, 32)
        Me.buttonField13.TabIndex = 167
        Me.buttonField13.Tag = "15"
        Me.buttonField13.UseVisualStyleBackColor = True
        '
        'buttonField12
        '
        Me.buttonField12.BackgroundImage = CType(resources.GetObject("buttonField12.BackgroundImage"), System.Drawing.Image)
        Me.buttonField12.Location = New System.Drawing.Point(468, 146)
        Me.buttonField12.Name = "buttonField12"
        Me.buttonField12.Size = New System.Drawing.Size(32, 32)
        Me.buttonField12.TabIndex = 166
        Me.buttonField12.Tag = "13"
        Me.buttonField12.UseVisualStyleBackColor = True
        '
        'buttonField11
        '
        Me.buttonField11.BackgroundImage = CType(resources.GetObject("buttonField11.BackgroundImage"), System.Drawing.Image)
        Me.buttonField11.Location = New System.Drawing.Point(430, 146)
        Me.buttonField11.Name = "buttonField11"
        Me.buttonField11.Size = New System.Drawing.Size(32, 32)
        Me.buttonField11.TabIndex = 165
        Me.buttonField11.Tag = "12"
        Me.buttonField11.UseVisualStyleBackColor = True
        '
        'buttonField10
        '
        Me.buttonField10.BackgroundImage = CType(resources.GetObject("buttonField10.BackgroundImage"), System.Drawing.Image)
        Me.buttonField10.Location = New System.Drawing.Point(392, 146)
        Me.buttonField10.Name = "buttonField10"
        Me.buttonField10.Size = New System.Drawing.Size(32, 32)
        Me.buttonField10.TabIndex = 164
        Me.buttonField10.Tag = "11"
        Me.buttonField10.UseVisualStyleBackColor = True
        '
        'buttonField9
        '
        Me.buttonField9.BackgroundImage = CType(resources.GetObject("buttonField9.BackgroundImage"), System.Drawing.Image)
        Me.buttonField9.Location = New System.Drawing.Point(354, 146)
        Me.buttonField9.Name = "buttonField9"
        Me.buttonField9.Size = New System.Drawing.Size(32, 32)
        Me.buttonField9.TabIndex = 163
        Me.buttonField9.Tag = "10"
        Me.buttonField9.UseVisualStyleBackColor = True
        '
        'buttonField8
        '
        Me.buttonField8.BackgroundImage = CType(resources.GetObject("buttonField8.BackgroundImage"), System.Drawing.Image)
        Me.buttonField8.Location = New System.Drawing.Point(316, 146)
        Me.buttonField8.Name = "buttonField8"
        Me.buttonField8.Size = New System.Drawing.Size(32, 32)
        Me.buttonField8.TabIndex = 162
        Me.buttonField8.Tag = "6"
        Me.buttonField8.UseVisualStyleBackColor = True
        '
        'buttonField7
        '
        Me.buttonField7.BackgroundImage = CType(resources.GetObject("buttonField7.BackgroundImage"), System.Drawing.Image)
        Me.buttonField7.Location = New System.Drawing.Point(278, 146)
        Me.buttonField7.Name = "buttonField7"
        Me.buttonField7.Size = New System.Drawing.Size(32, 32)
        Me.buttonField7.TabIndex = 161
        Me.buttonField7.Tag = "5"
        Me.buttonField7.UseVisualStyleBackColor = True
        '
        'buttonField6
        '
        Me.buttonField6.BackgroundImage = CType(resources.GetObject("buttonField6.BackgroundImage"), System.Drawing.Image)
        Me.buttonField6.Location = New System.Drawing.Point(468, 108)
        Me.buttonField6.Name = "buttonField6"
        Me.buttonField6.Size = New System.Drawing.Size(32, 32)
        Me.buttonField6.TabIndex = 160
        Me.buttonField6.Tag = "20"
        Me.buttonField6.UseVisualStyleBackColor = True
        '
        'buttonField5
        '
        Me.buttonField5.BackgroundImage = CType(resources.GetObject("buttonField5.BackgroundImage"), System.Drawing.Image)
        Me.buttonField5.Location = New System.Drawing.Point(430, 108)
        Me.buttonField5.Name = "buttonField5"
        Me.buttonField5.Size = New System.Drawing.Size(32, 32)
        Me.buttonField5.TabIndex = 159
        Me.buttonField5.Tag = "19"
        Me.buttonField5.UseVisualStyleBackColor = True
        '
        'buttonField4
        '
        Me.buttonField4.BackgroundImage = CType(resources.GetObject("buttonField4.BackgroundImage"), System.Drawing.Image)
        Me.buttonField4.Location = New System.Drawing.Point(392, 108)
        Me.buttonField4.Name = "buttonField4"
        Me.buttonField4.Size = New System.Drawing.Size(32, 32)
        Me.buttonField4.TabIndex = 158
        Me.buttonField4.Tag = "18"
        Me.buttonField4.UseVisualStyleBackColor = True
        '
        'buttonField3
        '
        Me.buttonField3.BackgroundImage = CType(resources.GetObject("buttonField3.BackgroundImage"), System.Drawing.Image)
        Me.buttonField3.Location = New System.Drawing.Point(354, 108)
        Me.buttonField3.Name = "buttonField3"
        Me.buttonField3.Size = New System.Drawing.Size(32, 32)
        Me.buttonField3.TabIndex = 157
        Me.buttonField3.Tag = "17"
        Me.buttonField3.UseVisualStyleBackColor = True
        '
        'buttonField2
        '
        Me.buttonField2.BackgroundImage = CType(resources.GetObject("buttonField2.BackgroundImage"), System.Drawing.Image)
        Me.buttonField2.Location = New System.Drawing.Point(316, 108)
        Me.buttonField2.Name = "buttonField2"
        Me.buttonField2.Size = New System.Drawing.Size(32, 32)
        Me.buttonField2.TabIndex = 156
        Me.buttonField2.Tag = "2"
        Me.buttonField2.UseVisualStyleBackColor = True
        '
        'buttonField1
        '
        Me.buttonField1.BackgroundImage = CType(resources.GetObject("buttonField1.BackgroundImage"), System.Drawing.Image)
        Me.buttonField1.Location = New System.Drawing.Point(278, 108)
        Me.buttonField1.Name = "buttonField1"
        Me.buttonField1.Size = New System.Drawing.Size(32, 32)
        Me.buttonField1.TabIndex = 155
        Me.buttonField1.Tag = "0"
        Me.buttonField1.UseVisualStyleBackColor = True
        '
        'buttonReload
        '
        Me.buttonReload.Location = New System.Drawing.Point(480, 9)
        Me.buttonReload.Name = "buttonReload"
        Me.buttonReload.Size = New System.Drawing.Size(72, 19)
        Me.buttonReload.TabIndex = 154
        Me.buttonReload.Text = "再読み込み"
        Me.buttonReload.UseVisualStyleBackColor = True
        '
        'buttonPaste
        '
        Me.buttonPaste.Location = New System.Drawing.Point(402, 9)
        Me.buttonPaste.Name = "buttonPaste"
        Me.buttonPaste.Size = New System.Drawing.Size(72, 19)
        Me.buttonPaste.TabIndex = 153
        Me.buttonPaste.Text = "貼り付け"
        Me.buttonPaste.UseVisualStyleBackColor = True
        '
        'buttonCopy
        '
        Me.buttonCopy.Location = New System.Drawing.Point(324, 9)
        Me.buttonCopy.Name = "buttonCopy"
        Me.buttonCopy.Size = New System.Drawing.Size(72, 19)
        Me.buttonCopy.TabIndex = 152
        Me.buttonCopy.Text = "コピー"
        Me.buttonCopy.UseVisualStyleBackColor = True
        '
        'buttonUndo
        '
        Me.buttonUndo.Enabled = False
        Me.buttonUndo.Location = New System.Drawing.Point(587, 8)
        Me.buttonUndo.Name = "buttonUndo"
        Me.buttonUndo.Size = New System.Drawing.Size(72, 19)
        Me.buttonUndo.TabIndex = 151
        Me.buttonUndo.Text = "元に戻す"
        Me.buttonUndo.UseVisualStyleBackColor = True
        Me.buttonUndo.Visible = False
        '
        'buttonSave
        '
        Me.buttonSave.Location = New System.Drawing.Point(247, 9)
        Me.buttonSave.Name = "buttonSave"
        Me.buttonSave.Size = New System.Drawing.Size(72, 19)
        Me.buttonSave.TabIndex = 150
        Me.buttonSave.Text = "保存"
        Me.buttonSave.UseVisualStyleBackColor = True
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(13, 12)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(89, 12)
        Me.label2.TabIndex = 149
        Me.label2.Text = "編集中のステージ"
        '
        'comboBoxPrimal
        '
        Me.comboBoxPrimal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxPrimal.FormattingEnabled = True
        Me.comboBoxPrimal.Items.AddRange(New Object() {"Edit 01", "Edit 02", "Edit 03", "Edit 04", "Edit 05", "Edit 06", "Edit 07", "Edit 08", "Edit 09", "Edit 10", "Edit 11", "Edit 12", "Edit 13", "Edit 14", "Edit 15", "Edit 16", "Edit 17", "Edit 18", "Edit 19", "Edit 20", "Edit 21", "Edit 22", "Edit 23", "Edit 24", "Edit 25", "Edit 26", "Edit 27", "Edit 28"})
        Me.comboBoxPrimal.Location = New System.Drawing.Point(112, 8)
        Me.comboBoxPrimal.Name = "comboBoxPrimal"
        Me.comboBoxPrimal.Size = New System.Drawing.Size(107, 20)
        Me.comboBoxPrimal.TabIndex = 146
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(272, 232)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(141, 12)
        Me.label1.TabIndex = 147
        Me.label1.Text = "地形をプリセットから呼び出す"
        '
        'comboBoxField
        '
        Me.comboBoxField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxField.FormattingEnabled = True
        Me.comboBoxField.Items.AddRange(New Object() {"格子ハードブロック", "全て空白", "ハードブロック少なめ", "格子穴", "誘爆溝あり", "ワープゾーンあり", "UFOコレクト", "ハードブロック多め", "移動書架あり", "草天井あり", "ドーナツ状", "格子横ズレ", "格子縦ズレ", "接近開始", "全部入り"})
        Me.comboBoxField.Location = New System.Drawing.Point(274, 249)
        Me.comboBoxField.Name = "comboBoxField"
        Me.comboBoxField.Size = New System.Drawing.Size(139, 20)
        Me.comboBoxField.TabIndex = 148
        '
        'pictureBoxMain
        '
        Me.pictureBoxMain.Location = New System.Drawing.Point(16, 63)
        Me.pictureBoxMain.Name = "pictureBoxMain"
        Me.pictureBoxMain.Size = New System.Drawing.Size(240, 208)
        Me.pictureBoxMain.TabIndex = 145
        Me.pictureBoxMain.TabStop = False
        '
        'LabelItemSum
        '
        Me.LabelItemSum.AutoSize = True
        Me.LabelItemSum.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelItemSum.Location = New System.Drawing.Point(645, 270)
        Me.LabelItemSum.Name = "LabelItemSum"
        Me.LabelItemSum.Size = New System.Drawing.Size(19, 19)
        Me.LabelItemSum.TabIndex = 280
        Me.LabelItemSum.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(531, 276)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(102, 12)
        Me.Label15.TabIndex = 279
        Me.Label15.Text = "配置アイテム合計数"
        '
        'LabelArrangedItemName
        '
        Me.LabelArrangedItemName.AutoSize = True
        Me.LabelArrangedItemName.Location = New System.Drawing.Point(389, 520)
        Me.LabelArrangedItemName.Name = "LabelArrangedItemName"
        Me.LabelArrangedItemName.Size = New System.Drawing.Size(0, 12)
        Me.LabelArrangedItemName.TabIndex = 281
        '
        'LabelInitialItemName
        '
        Me.LabelInitialItemName.AutoSize = True
        Me.LabelInitialItemName.Location = New System.Drawing.Point(28, 520)
        Me.LabelInitialItemName.Name = "LabelInitialItemName"
        Me.LabelInitialItemName.Size = New System.Drawing.Size(0, 12)
        Me.LabelInitialItemName.TabIndex = 282
        '
        'LabelRooey
        '
        Me.LabelRooey.AutoSize = True
        Me.LabelRooey.Enabled = False
        Me.LabelRooey.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRooey.Location = New System.Drawing.Point(14, 553)
        Me.LabelRooey.Name = "LabelRooey"
        Me.LabelRooey.Size = New System.Drawing.Size(109, 12)
        Me.LabelRooey.TabIndex = 283
        Me.LabelRooey.Text = "初期所持ゆっくり指定"
        '
        'ComboBoxRooey
        '
        Me.ComboBoxRooey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRooey.FormattingEnabled = True
        Me.ComboBoxRooey.Items.AddRange(New Object() {"ランダム選択", "霊夢", "魔理沙", "妖夢", "きめぇ丸", "おぜうさま", "雛"})
        Me.ComboBoxRooey.Location = New System.Drawing.Point(125, 550)
        Me.ComboBoxRooey.Name = "ComboBoxRooey"
        Me.ComboBoxRooey.Size = New System.Drawing.Size(109, 20)
        Me.ComboBoxRooey.TabIndex = 284
        '
        'ComboBoxSkull
        '
        Me.ComboBoxSkull.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSkull.FormattingEnabled = True
        Me.ComboBoxSkull.Items.AddRange(New Object() {"ランダム選択", "入力リバース", "超俊足", "鈍足", "ミクロ爆風", "爆弾設置不能", "透明", "下痢", "遅延爆発", "ノンストップ", "ムーンウォーク"})
        Me.ComboBoxSkull.Location = New System.Drawing.Point(125, 583)
        Me.ComboBoxSkull.Name = "ComboBoxSkull"
        Me.ComboBoxSkull.Size = New System.Drawing.Size(109, 20)
        Me.ComboBoxSkull.TabIndex = 286
        '
        'LabelSkull
        '
        Me.LabelSkull.AutoSize = True
        Me.LabelSkull.Enabled = False
        Me.LabelSkull.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSkull.Location = New System.Drawing.Point(14, 586)
        Me.LabelSkull.Name = "LabelSkull"
        Me.LabelSkull.Size = New System.Drawing.Size(103, 12)
        Me.LabelSkull.TabIndex = 285
        Me.LabelSkull.Text = "初期所持ドクロ指定"
        '
        'ComboBoxNoBomb
        '
        Me.ComboBoxNoBomb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNoBomb.FormattingEnabled = True
        Me.ComboBoxNoBomb.Items.AddRange(New Object() {"なし", "あり"})
        Me.ComboBoxNoBomb.Location = New System.Drawing.Point(594, 550)
        Me.ComboBoxNoBomb.Name = "ComboBoxNoBomb"
        Me.ComboBoxNoBomb.Size = New System.Drawing.Size(96, 20)
        Me.ComboBoxNoBomb.TabIndex = 288
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(491, 553)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 12)
        Me.Label17.TabIndex = 287
        Me.Label17.Text = "通常爆弾設置禁止"
        '
        'ComboBoxSkullAR
        '
        Me.ComboBoxSkullAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSkullAR.FormattingEnabled = True
        Me.ComboBoxSkullAR.Items.AddRange(New Object() {"ランダム選択", "入力リバース", "超俊足", "鈍足", "ミクロ爆風", "爆弾設置不能", "透明", "下痢", "遅延爆発", "ノンストップ", "ムーンウォーク"})
        Me.ComboBoxSkullAR.Location = New System.Drawing.Point(337, 583)
        Me.ComboBoxSkullAR.Name = "ComboBoxSkullAR"
        Me.ComboBoxSkullAR.Size = New System.Drawing.Size(109, 20)
        Me.ComboBoxSkullAR.TabIndex = 292
        '
        'LabelSkullAR
        '
        Me.LabelSkullAR.AutoSize = True
        Me.LabelSkullAR.Enabled = False
        Me.LabelSkullAR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSkullAR.Location = New System.Drawing.Point(250, 586)
        Me.LabelSkullAR.Name = "LabelSkullAR"
        Me.LabelSkullAR.Size = New System.Drawing.Size(79, 12)
        Me.LabelSkullAR.TabIndex = 291
        Me.LabelSkullAR.Text = "配置ドクロ指定"
        '
        'ComboBoxRooeyAR
        '
        Me.ComboBoxRooeyAR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRooeyAR.FormattingEnabled = True
        Me.ComboBoxRooeyAR.Items.AddRange(New Object() {"ランダム選択", "霊夢", "魔理沙", "妖夢", "きめぇ丸", "おぜうさま", "雛"})
        Me.ComboBoxRooeyAR.Location = New System.Drawing.Point(337, 550)
        Me.ComboBoxRooeyAR.Name = "ComboBoxRooeyAR"
        Me.ComboBoxRooeyAR.Size = New System.Drawing.Size(109, 20)
        Me.ComboBoxRooeyAR.TabIndex = 290
        '
        'LabelRooeyAR
        '
        Me.LabelRooeyAR.AutoSize = True
        Me.LabelRooeyAR.Enabled = False
        Me.LabelRooeyAR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRooeyAR.Location = New System.Drawing.Point(250, 553)
        Me.LabelRooeyAR.Name = "LabelRooeyAR"
        Me.LabelRooeyAR.Size = New System.Drawing.Size(85, 12)
        Me.LabelRooeyAR.TabIndex = 289
        Me.LabelRooeyAR.Text = "配置ゆっくり指定"
        '
        'ComboBoxItemFix
        '
        Me.ComboBoxItemFix.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxItemFix.FormattingEnabled = True
        Me.ComboBoxItemFix.Items.AddRange(New Object() {"なし", "あり"})
        Me.ComboBoxItemFix.Location = New System.Drawing.Point(594, 583)
        Me.ComboBoxItemFix.Name = "ComboBoxItemFix"
        Me.ComboBoxItemFix.Size = New System.Drawing.Size(96, 20)
        Me.ComboBoxItemFix.TabIndex = 294
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(491, 586)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(102, 12)
        Me.Label14.TabIndex = 293
        Me.Label14.Text = "撃墜時アイテム保持"
        '
        'PictureBox43
        '
        Me.PictureBox43.BackgroundImage = CType(resources.GetObject("PictureBox43.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox43.Location = New System.Drawing.Point(616, 484)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox43.TabIndex = 298
        Me.PictureBox43.TabStop = False
        '
        'numericArranged22
        '
        Me.numericArranged22.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged22.Location = New System.Drawing.Point(646, 484)
        Me.numericArranged22.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged22.Name = "numericArranged22"
        Me.numericArranged22.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged22.TabIndex = 276
        Me.numericArranged22.Tag = "19"
        '
        'PictureBox44
        '
        Me.PictureBox44.BackgroundImage = CType(resources.GetObject("PictureBox44.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox44.Location = New System.Drawing.Point(536, 484)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox44.TabIndex = 296
        Me.PictureBox44.TabStop = False
        '
        'numericArranged21
        '
        Me.numericArranged21.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged21.Location = New System.Drawing.Point(566, 484)
        Me.numericArranged21.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged21.Name = "numericArranged21"
        Me.numericArranged21.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged21.TabIndex = 275
        Me.numericArranged21.Tag = "23"
        '
        'PictureBox45
        '
        Me.PictureBox45.BackgroundImage = CType(resources.GetObject("PictureBox45.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox45.Location = New System.Drawing.Point(255, 484)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox45.TabIndex = 302
        Me.PictureBox45.TabStop = False
        '
        'numericInitial22
        '
        Me.numericInitial22.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial22.Location = New System.Drawing.Point(285, 484)
        Me.numericInitial22.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial22.Name = "numericInitial22"
        Me.numericInitial22.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial22.TabIndex = 232
        Me.numericInitial22.Tag = "19"
        '
        'PictureBox46
        '
        Me.PictureBox46.BackgroundImage = CType(resources.GetObject("PictureBox46.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox46.Location = New System.Drawing.Point(175, 484)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox46.TabIndex = 301
        Me.PictureBox46.TabStop = False
        '
        'numericInitial21
        '
        Me.numericInitial21.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial21.Location = New System.Drawing.Point(205, 484)
        Me.numericInitial21.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial21.Name = "numericInitial21"
        Me.numericInitial21.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial21.TabIndex = 231
        Me.numericInitial21.Tag = "23"
        '
        'ComboBoxShuffle
        '
        Me.ComboBoxShuffle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxShuffle.FormattingEnabled = True
        Me.ComboBoxShuffle.Items.AddRange(New Object() {"なし", "あり"})
        Me.ComboBoxShuffle.Location = New System.Drawing.Point(594, 616)
        Me.ComboBoxShuffle.Name = "ComboBoxShuffle"
        Me.ComboBoxShuffle.Size = New System.Drawing.Size(96, 20)
        Me.ComboBoxShuffle.TabIndex = 304
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(491, 619)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 12)
        Me.Label16.TabIndex = 303
        Me.Label16.Text = "初期位置シャッフル"
        '
        'buttonField20
        '
        Me.buttonField20.BackgroundImage = CType(resources.GetObject("buttonField20.BackgroundImage"), System.Drawing.Image)
        Me.buttonField20.Location = New System.Drawing.Point(468, 222)
        Me.buttonField20.Name = "buttonField20"
        Me.buttonField20.Size = New System.Drawing.Size(32, 32)
        Me.buttonField20.TabIndex = 174
        Me.buttonField20.Tag = "22"
        Me.buttonField20.UseVisualStyleBackColor = True
        '
        'buttonField19
        '
        Me.buttonField19.BackgroundImage = CType(resources.GetObject("buttonField19.BackgroundImage"), System.Drawing.Image)
        Me.buttonField19.Location = New System.Drawing.Point(430, 222)
        Me.buttonField19.Name = "buttonField19"
        Me.buttonField19.Size = New System.Drawing.Size(32, 32)
        Me.buttonField19.TabIndex = 173
        Me.buttonField19.Tag = "21"
        Me.buttonField19.UseVisualStyleBackColor = True
        '
        'LabelPresetItem
        '
        Me.LabelPresetItem.AutoSize = True
        Me.LabelPresetItem.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPresetItem.Location = New System.Drawing.Point(645, 242)
        Me.LabelPresetItem.Name = "LabelPresetItem"
        Me.LabelPresetItem.Size = New System.Drawing.Size(19, 19)
        Me.LabelPresetItem.TabIndex = 306
        Me.LabelPresetItem.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(531, 248)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(102, 12)
        Me.Label19.TabIndex = 305
        Me.Label19.Text = "アイテム直接配置数"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label18.Location = New System.Drawing.Point(523, 255)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(161, 12)
        Me.Label18.TabIndex = 307
        Me.Label18.Text = "_______________________________________"
        '
        'PictureBox47
        '
        Me.PictureBox47.BackgroundImage = CType(resources.GetObject("PictureBox47.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox47.Location = New System.Drawing.Point(456, 484)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox47.TabIndex = 309
        Me.PictureBox47.TabStop = False
        '
        'numericArranged23
        '
        Me.numericArranged23.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericArranged23.Location = New System.Drawing.Point(486, 484)
        Me.numericArranged23.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numericArranged23.Name = "numericArranged23"
        Me.numericArranged23.Size = New System.Drawing.Size(44, 24)
        Me.numericArranged23.TabIndex = 274
        Me.numericArranged23.Tag = "22"
        '
        'PictureBox48
        '
        Me.PictureBox48.BackgroundImage = CType(resources.GetObject("PictureBox48.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox48.Location = New System.Drawing.Point(95, 484)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox48.TabIndex = 311
        Me.PictureBox48.TabStop = False
        '
        'numericInitial23
        '
        Me.numericInitial23.Font = New System.Drawing.Font("MS UI Gothic", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numericInitial23.Location = New System.Drawing.Point(125, 484)
        Me.numericInitial23.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericInitial23.Name = "numericInitial23"
        Me.numericInitial23.Size = New System.Drawing.Size(44, 24)
        Me.numericInitial23.TabIndex = 230
        Me.numericInitial23.Tag = "22"
        '
        'ComboBoxMiso
        '
        Me.ComboBoxMiso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMiso.FormattingEnabled = True
        Me.ComboBoxMiso.Items.AddRange(New Object() {"指定しない", "オフ", "シンプル", "スーパー"})
        Me.ComboBoxMiso.Location = New System.Drawing.Point(376, 616)
        Me.ComboBoxMiso.Name = "ComboBoxMiso"
        Me.ComboBoxMiso.Size = New System.Drawing.Size(96, 20)
        Me.ComboBoxMiso.TabIndex = 313
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(289, 619)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 12)
        Me.Label20.TabIndex = 312
        Me.Label20.Text = "座布団ルール"
        '
        'ComboBoxSuddenDeath
        '
        Me.ComboBoxSuddenDeath.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSuddenDeath.FormattingEnabled = True
        Me.ComboBoxSuddenDeath.Items.AddRange(New Object() {"指定しない", "オフ", "シンプル", "ランダム"})
        Me.ComboBoxSuddenDeath.Location = New System.Drawing.Point(174, 616)
        Me.ComboBoxSuddenDeath.Name = "ComboBoxSuddenDeath"
        Me.ComboBoxSuddenDeath.Size = New System.Drawing.Size(96, 20)
        Me.ComboBoxSuddenDeath.TabIndex = 315
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(87, 619)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(82, 12)
        Me.Label21.TabIndex = 314
        Me.Label21.Text = "サドンデスルール"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(706, 650)
        Me.Controls.Add(Me.ComboBoxSuddenDeath)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.ComboBoxMiso)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox48)
        Me.Controls.Add(Me.numericInitial23)
        Me.Controls.Add(Me.PictureBox47)
        Me.Controls.Add(Me.numericArranged23)
        Me.Controls.Add(Me.LabelPresetItem)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.buttonField20)
        Me.Controls.Add(Me.buttonField19)
        Me.Controls.Add(Me.ComboBoxShuffle)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.PictureBox45)
        Me.Controls.Add(Me.numericInitial22)
        Me.Controls.Add(Me.PictureBox46)
        Me.Controls.Add(Me.numericInitial21)
        Me.Controls.Add(Me.PictureBox43)
        Me.Controls.Add(Me.numericArranged22)
        Me.Controls.Add(Me.PictureBox44)
        Me.Controls.Add(Me.numericArranged21)
        Me.Controls.Add(Me.ComboBoxItemFix)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ComboBoxSkullAR)
        Me.Controls.Add(Me.LabelSkullAR)
        Me.Controls.Add(Me.ComboBoxRooeyAR)
        Me.Controls.Add(Me.LabelRooeyAR)
        Me.Controls.Add(Me.ComboBoxNoBomb)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.ComboBoxSkull)
        Me.Controls.Add(Me.LabelSkull)
        Me.Controls.Add(Me.ComboBoxRooey)
        Me.Controls.Add(Me.LabelRooey)
        Me.Controls.Add(Me.LabelInitialItemName)
        Me.Controls.Add(Me.LabelArrangedItemName)
        Me.Controls.Add(Me.LabelItemSum)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.pictureBox42)
        Me.Controls.Add(Me.numericArrangedRooey)
        Me.Controls.Add(Me.pictureBox41)
        Me.Controls.Add(Me.numericInitialRooey)
        Me.Controls.Add(Me.comboBoxArrangedPreset)
        Me.Controls.Add(Me.label12)
        Me.Controls.Add(Me.pictureBox21)
        Me.Controls.Add(Me.numericArranged20)
        Me.Controls.Add(Me.pictureBox22)
        Me.Controls.Add(Me.numericArranged19)
        Me.Controls.Add(Me.pictureBox23)
        Me.Controls.Add(Me.numericArranged18)
        Me.Controls.Add(Me.pictureBox24)
        Me.Controls.Add(Me.numericArranged17)
        Me.Controls.Add(Me.pictureBox25)
        Me.Controls.Add(Me.numericArranged16)
        Me.Controls.Add(Me.pictureBox26)
        Me.Controls.Add(Me.numericArranged15)
        Me.Controls.Add(Me.pictureBox27)
        Me.Controls.Add(Me.numericArranged14)
        Me.Controls.Add(Me.pictureBox28)
        Me.Controls.Add(Me.numericArranged13)
        Me.Controls.Add(Me.pictureBox29)
        Me.Controls.Add(Me.numericArranged12)
        Me.Controls.Add(Me.pictureBox30)
        Me.Controls.Add(Me.numericArranged11)
        Me.Controls.Add(Me.pictureBox31)
        Me.Controls.Add(Me.numericArranged10)
        Me.Controls.Add(Me.pictureBox32)
        Me.Controls.Add(Me.numericArranged9)
        Me.Controls.Add(Me.pictureBox33)
        Me.Controls.Add(Me.numericArranged8)
        Me.Controls.Add(Me.pictureBox34)
        Me.Controls.Add(Me.numericArranged7)
        Me.Controls.Add(Me.pictureBox35)
        Me.Controls.Add(Me.numericArranged6)
        Me.Controls.Add(Me.pictureBox36)
        Me.Controls.Add(Me.numericArranged5)
        Me.Controls.Add(Me.pictureBox37)
        Me.Controls.Add(Me.numericArranged4)
        Me.Controls.Add(Me.pictureBox38)
        Me.Controls.Add(Me.numericArranged3)
        Me.Controls.Add(Me.pictureBox39)
        Me.Controls.Add(Me.numericArranged2)
        Me.Controls.Add(Me.pictureBox40)
        Me.Controls.Add(Me.numericArranged1)
        Me.Controls.Add(Me.label13)
        Me.Controls.Add(Me.comboBoxInitialPreset)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.pictureBox17)
        Me.Controls.Add(Me.numericInitial20)
        Me.Controls.Add(Me.pictureBox18)
        Me.Controls.Add(Me.numericInitial19)
        Me.Controls.Add(Me.pictureBox19)
        Me.Controls.Add(Me.numericInitial18)
        Me.Controls.Add(Me.pictureBox20)
        Me.Controls.Add(Me.numericInitial17)
        Me.Controls.Add(Me.pictureBox13)
        Me.Controls.Add(Me.numericInitial16)
        Me.Controls.Add(Me.pictureBox14)
        Me.Controls.Add(Me.numericInitial15)
        Me.Controls.Add(Me.pictureBox15)
        Me.Controls.Add(Me.numericInitial14)
        Me.Controls.Add(Me.pictureBox16)
        Me.Controls.Add(Me.numericInitial13)
        Me.Controls.Add(Me.pictureBox9)
        Me.Controls.Add(Me.numericInitial12)
        Me.Controls.Add(Me.pictureBox10)
        Me.Controls.Add(Me.numericInitial11)
        Me.Controls.Add(Me.pictureBox11)
        Me.Controls.Add(Me.numericInitial10)
        Me.Controls.Add(Me.pictureBox12)
        Me.Controls.Add(Me.numericInitial9)
        Me.Controls.Add(Me.pictureBox5)
        Me.Controls.Add(Me.numericInitial8)
        Me.Controls.Add(Me.pictureBox6)
        Me.Controls.Add(Me.numericInitial7)
        Me.Controls.Add(Me.pictureBox7)
        Me.Controls.Add(Me.numericInitial6)
        Me.Controls.Add(Me.pictureBox8)
        Me.Controls.Add(Me.numericInitial5)
        Me.Controls.Add(Me.pictureBox4)
        Me.Controls.Add(Me.numericInitial4)
        Me.Controls.Add(Me.pictureBox3)
        Me.Controls.Add(Me.numericInitial3)
        Me.Controls.Add(Me.pictureBox2)
        Me.Controls.Add(Me.numericInitial2)
        Me.Controls.Add(Me.labelSoftBlock)
        Me.Controls.Add(Me.pictureBox1)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.numericInitial1)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.label8)
        Me.Controls.Add(Me.comboBoxMusic)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.comboBoxPicture)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.labelSelected)
        Me.Controls.Add(Me.comboBoxCurtainFire)
        Me.Controls.Add(Me.comboBoxRest)
        Me.Controls.Add(Me.comboBoxRule)
        Me.Controls.Add(Me.comboBoxDensity)
        Me.Controls.Add(Me.pictureBoxSelected)
        Me.Controls.Add(Me.buttonField18)
        Me.Controls.Add(Me.buttonField17)
        Me.Controls.Add(Me.buttonField16)
        Me.Controls.Add(Me.buttonField15)
        Me.Controls.Add(Me.buttonField14)
        Me.Controls.Add(Me.buttonField13)
        Me.Controls.Add(Me.buttonField12)
        Me.Controls.Add(Me.buttonField11)
        Me.Controls.Add(Me.buttonField10)
        Me.Controls.Add(Me.buttonField9)
        Me.Controls.Add(Me.buttonField8)
        Me.Controls.Add(Me.buttonField7)
        Me.Controls.Add(Me.buttonField6)
        Me.Controls.Add(Me.buttonField5)
        Me.Controls.Add(Me.buttonField4)
        Me.Controls.Add(Me.buttonField3)
        Me.Controls.Add(Me.buttonField2)
        Me.Controls.Add(Me.buttonField1)
        Me.Controls.Add(Me.buttonReload)
        Me.Controls.Add(Me.buttonPaste)
        Me.Controls.Add(Me.buttonCopy)
        Me.Controls.Add(Me.buttonUndo)
        Me.Controls.Add(Me.buttonSave)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.comboBoxPrimal)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.comboBoxField)
        Me.Controls.Add(Me.pictureBoxMain)
        Me.Controls.Add(Me.Label18)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "爆東方幻想郷 Stage Editor"
        CType(Me.pictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArrangedRooey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitialRooey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericArranged23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericInitial23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
