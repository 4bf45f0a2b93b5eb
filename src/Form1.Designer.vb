<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gbxWords = New System.Windows.Forms.GroupBox()
        Me.lbl100 = New System.Windows.Forms.Label()
        Me.lbl99 = New System.Windows.Forms.Label()
        Me.lbl98 = New System.Windows.Forms.Label()
        Me.lbl97 = New System.Windows.Forms.Label()
        Me.lbl96 = New System.Windows.Forms.Label()
        Me.lbl95 = New System.Windows.Forms.Label()
        Me.lbl94 = New System.Windows.Forms.Label()
        Me.lbl93 = New System.Windows.Forms.Label()
        Me.lbl92 = New System.Windows.Forms.Label()
        Me.lbl91 = New System.Windows.Forms.Label()
        Me.lbl90 = New System.Windows.Forms.Label()
        Me.lbl89 = New System.Windows.Forms.Label()
        Me.lbl88 = New System.Windows.Forms.Label()
        Me.lbl87 = New System.Windows.Forms.Label()
        Me.lbl86 = New System.Windows.Forms.Label()
        Me.lbl85 = New System.Windows.Forms.Label()
        Me.lbl84 = New System.Windows.Forms.Label()
        Me.lbl83 = New System.Windows.Forms.Label()
        Me.lbl82 = New System.Windows.Forms.Label()
        Me.lbl81 = New System.Windows.Forms.Label()
        Me.lbl80 = New System.Windows.Forms.Label()
        Me.lbl79 = New System.Windows.Forms.Label()
        Me.lbl78 = New System.Windows.Forms.Label()
        Me.lbl77 = New System.Windows.Forms.Label()
        Me.lbl76 = New System.Windows.Forms.Label()
        Me.lbl75 = New System.Windows.Forms.Label()
        Me.lbl74 = New System.Windows.Forms.Label()
        Me.lbl73 = New System.Windows.Forms.Label()
        Me.lbl72 = New System.Windows.Forms.Label()
        Me.lbl71 = New System.Windows.Forms.Label()
        Me.lbl70 = New System.Windows.Forms.Label()
        Me.lbl69 = New System.Windows.Forms.Label()
        Me.lbl68 = New System.Windows.Forms.Label()
        Me.lbl67 = New System.Windows.Forms.Label()
        Me.lbl66 = New System.Windows.Forms.Label()
        Me.lbl65 = New System.Windows.Forms.Label()
        Me.lbl64 = New System.Windows.Forms.Label()
        Me.lbl63 = New System.Windows.Forms.Label()
        Me.lbl62 = New System.Windows.Forms.Label()
        Me.lbl61 = New System.Windows.Forms.Label()
        Me.lbl60 = New System.Windows.Forms.Label()
        Me.lbl59 = New System.Windows.Forms.Label()
        Me.lbl58 = New System.Windows.Forms.Label()
        Me.lbl57 = New System.Windows.Forms.Label()
        Me.lbl56 = New System.Windows.Forms.Label()
        Me.lbl55 = New System.Windows.Forms.Label()
        Me.lbl54 = New System.Windows.Forms.Label()
        Me.lbl53 = New System.Windows.Forms.Label()
        Me.lbl52 = New System.Windows.Forms.Label()
        Me.lbl51 = New System.Windows.Forms.Label()
        Me.lbl50 = New System.Windows.Forms.Label()
        Me.lbl49 = New System.Windows.Forms.Label()
        Me.lbl48 = New System.Windows.Forms.Label()
        Me.lbl47 = New System.Windows.Forms.Label()
        Me.lbl46 = New System.Windows.Forms.Label()
        Me.lbl45 = New System.Windows.Forms.Label()
        Me.lbl44 = New System.Windows.Forms.Label()
        Me.lbl43 = New System.Windows.Forms.Label()
        Me.lbl42 = New System.Windows.Forms.Label()
        Me.lbl41 = New System.Windows.Forms.Label()
        Me.lbl40 = New System.Windows.Forms.Label()
        Me.lbl39 = New System.Windows.Forms.Label()
        Me.lbl38 = New System.Windows.Forms.Label()
        Me.lbl37 = New System.Windows.Forms.Label()
        Me.lbl36 = New System.Windows.Forms.Label()
        Me.lbl35 = New System.Windows.Forms.Label()
        Me.lbl34 = New System.Windows.Forms.Label()
        Me.lbl33 = New System.Windows.Forms.Label()
        Me.lbl32 = New System.Windows.Forms.Label()
        Me.lbl31 = New System.Windows.Forms.Label()
        Me.lbl30 = New System.Windows.Forms.Label()
        Me.lbl29 = New System.Windows.Forms.Label()
        Me.lbl28 = New System.Windows.Forms.Label()
        Me.lbl27 = New System.Windows.Forms.Label()
        Me.lbl26 = New System.Windows.Forms.Label()
        Me.lbl25 = New System.Windows.Forms.Label()
        Me.lbl24 = New System.Windows.Forms.Label()
        Me.lbl23 = New System.Windows.Forms.Label()
        Me.lbl22 = New System.Windows.Forms.Label()
        Me.lbl21 = New System.Windows.Forms.Label()
        Me.lbl20 = New System.Windows.Forms.Label()
        Me.lbl19 = New System.Windows.Forms.Label()
        Me.lbl18 = New System.Windows.Forms.Label()
        Me.lbl17 = New System.Windows.Forms.Label()
        Me.lbl16 = New System.Windows.Forms.Label()
        Me.lbl15 = New System.Windows.Forms.Label()
        Me.lbl14 = New System.Windows.Forms.Label()
        Me.lbl13 = New System.Windows.Forms.Label()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.lbl09 = New System.Windows.Forms.Label()
        Me.lbl08 = New System.Windows.Forms.Label()
        Me.lbl07 = New System.Windows.Forms.Label()
        Me.lbl06 = New System.Windows.Forms.Label()
        Me.lbl05 = New System.Windows.Forms.Label()
        Me.lbl04 = New System.Windows.Forms.Label()
        Me.lbl03 = New System.Windows.Forms.Label()
        Me.lbl02 = New System.Windows.Forms.Label()
        Me.lbl01 = New System.Windows.Forms.Label()
        Me.gbxActions = New System.Windows.Forms.GroupBox()
        Me.btnEnd = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.txtWord = New System.Windows.Forms.TextBox()
        Me.btnAnswers = New System.Windows.Forms.Button()
        Me.btnSecond = New System.Windows.Forms.Button()
        Me.btnClues = New System.Windows.Forms.Button()
        Me.gbxWords.SuspendLayout()
        Me.gbxActions.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxWords
        '
        Me.gbxWords.BackColor = System.Drawing.Color.Black
        Me.gbxWords.Controls.Add(Me.lbl100)
        Me.gbxWords.Controls.Add(Me.lbl99)
        Me.gbxWords.Controls.Add(Me.lbl98)
        Me.gbxWords.Controls.Add(Me.lbl97)
        Me.gbxWords.Controls.Add(Me.lbl96)
        Me.gbxWords.Controls.Add(Me.lbl95)
        Me.gbxWords.Controls.Add(Me.lbl94)
        Me.gbxWords.Controls.Add(Me.lbl93)
        Me.gbxWords.Controls.Add(Me.lbl92)
        Me.gbxWords.Controls.Add(Me.lbl91)
        Me.gbxWords.Controls.Add(Me.lbl90)
        Me.gbxWords.Controls.Add(Me.lbl89)
        Me.gbxWords.Controls.Add(Me.lbl88)
        Me.gbxWords.Controls.Add(Me.lbl87)
        Me.gbxWords.Controls.Add(Me.lbl86)
        Me.gbxWords.Controls.Add(Me.lbl85)
        Me.gbxWords.Controls.Add(Me.lbl84)
        Me.gbxWords.Controls.Add(Me.lbl83)
        Me.gbxWords.Controls.Add(Me.lbl82)
        Me.gbxWords.Controls.Add(Me.lbl81)
        Me.gbxWords.Controls.Add(Me.lbl80)
        Me.gbxWords.Controls.Add(Me.lbl79)
        Me.gbxWords.Controls.Add(Me.lbl78)
        Me.gbxWords.Controls.Add(Me.lbl77)
        Me.gbxWords.Controls.Add(Me.lbl76)
        Me.gbxWords.Controls.Add(Me.lbl75)
        Me.gbxWords.Controls.Add(Me.lbl74)
        Me.gbxWords.Controls.Add(Me.lbl73)
        Me.gbxWords.Controls.Add(Me.lbl72)
        Me.gbxWords.Controls.Add(Me.lbl71)
        Me.gbxWords.Controls.Add(Me.lbl70)
        Me.gbxWords.Controls.Add(Me.lbl69)
        Me.gbxWords.Controls.Add(Me.lbl68)
        Me.gbxWords.Controls.Add(Me.lbl67)
        Me.gbxWords.Controls.Add(Me.lbl66)
        Me.gbxWords.Controls.Add(Me.lbl65)
        Me.gbxWords.Controls.Add(Me.lbl64)
        Me.gbxWords.Controls.Add(Me.lbl63)
        Me.gbxWords.Controls.Add(Me.lbl62)
        Me.gbxWords.Controls.Add(Me.lbl61)
        Me.gbxWords.Controls.Add(Me.lbl60)
        Me.gbxWords.Controls.Add(Me.lbl59)
        Me.gbxWords.Controls.Add(Me.lbl58)
        Me.gbxWords.Controls.Add(Me.lbl57)
        Me.gbxWords.Controls.Add(Me.lbl56)
        Me.gbxWords.Controls.Add(Me.lbl55)
        Me.gbxWords.Controls.Add(Me.lbl54)
        Me.gbxWords.Controls.Add(Me.lbl53)
        Me.gbxWords.Controls.Add(Me.lbl52)
        Me.gbxWords.Controls.Add(Me.lbl51)
        Me.gbxWords.Controls.Add(Me.lbl50)
        Me.gbxWords.Controls.Add(Me.lbl49)
        Me.gbxWords.Controls.Add(Me.lbl48)
        Me.gbxWords.Controls.Add(Me.lbl47)
        Me.gbxWords.Controls.Add(Me.lbl46)
        Me.gbxWords.Controls.Add(Me.lbl45)
        Me.gbxWords.Controls.Add(Me.lbl44)
        Me.gbxWords.Controls.Add(Me.lbl43)
        Me.gbxWords.Controls.Add(Me.lbl42)
        Me.gbxWords.Controls.Add(Me.lbl41)
        Me.gbxWords.Controls.Add(Me.lbl40)
        Me.gbxWords.Controls.Add(Me.lbl39)
        Me.gbxWords.Controls.Add(Me.lbl38)
        Me.gbxWords.Controls.Add(Me.lbl37)
        Me.gbxWords.Controls.Add(Me.lbl36)
        Me.gbxWords.Controls.Add(Me.lbl35)
        Me.gbxWords.Controls.Add(Me.lbl34)
        Me.gbxWords.Controls.Add(Me.lbl33)
        Me.gbxWords.Controls.Add(Me.lbl32)
        Me.gbxWords.Controls.Add(Me.lbl31)
        Me.gbxWords.Controls.Add(Me.lbl30)
        Me.gbxWords.Controls.Add(Me.lbl29)
        Me.gbxWords.Controls.Add(Me.lbl28)
        Me.gbxWords.Controls.Add(Me.lbl27)
        Me.gbxWords.Controls.Add(Me.lbl26)
        Me.gbxWords.Controls.Add(Me.lbl25)
        Me.gbxWords.Controls.Add(Me.lbl24)
        Me.gbxWords.Controls.Add(Me.lbl23)
        Me.gbxWords.Controls.Add(Me.lbl22)
        Me.gbxWords.Controls.Add(Me.lbl21)
        Me.gbxWords.Controls.Add(Me.lbl20)
        Me.gbxWords.Controls.Add(Me.lbl19)
        Me.gbxWords.Controls.Add(Me.lbl18)
        Me.gbxWords.Controls.Add(Me.lbl17)
        Me.gbxWords.Controls.Add(Me.lbl16)
        Me.gbxWords.Controls.Add(Me.lbl15)
        Me.gbxWords.Controls.Add(Me.lbl14)
        Me.gbxWords.Controls.Add(Me.lbl13)
        Me.gbxWords.Controls.Add(Me.lbl12)
        Me.gbxWords.Controls.Add(Me.lbl11)
        Me.gbxWords.Controls.Add(Me.lbl10)
        Me.gbxWords.Controls.Add(Me.lbl09)
        Me.gbxWords.Controls.Add(Me.lbl08)
        Me.gbxWords.Controls.Add(Me.lbl07)
        Me.gbxWords.Controls.Add(Me.lbl06)
        Me.gbxWords.Controls.Add(Me.lbl05)
        Me.gbxWords.Controls.Add(Me.lbl04)
        Me.gbxWords.Controls.Add(Me.lbl03)
        Me.gbxWords.Controls.Add(Me.lbl02)
        Me.gbxWords.Controls.Add(Me.lbl01)
        Me.gbxWords.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxWords.ForeColor = System.Drawing.Color.Yellow
        Me.gbxWords.Location = New System.Drawing.Point(21, 12)
        Me.gbxWords.Name = "gbxWords"
        Me.gbxWords.Size = New System.Drawing.Size(676, 723)
        Me.gbxWords.TabIndex = 0
        Me.gbxWords.TabStop = False
        Me.gbxWords.Text = "Words"
        '
        'lbl100
        '
        Me.lbl100.BackColor = System.Drawing.Color.Black
        Me.lbl100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl100.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl100.ForeColor = System.Drawing.Color.Black
        Me.lbl100.Location = New System.Drawing.Point(586, 652)
        Me.lbl100.Name = "lbl100"
        Me.lbl100.Size = New System.Drawing.Size(57, 57)
        Me.lbl100.TabIndex = 99
        Me.lbl100.Tag = "100"
        Me.lbl100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl99
        '
        Me.lbl99.BackColor = System.Drawing.Color.Black
        Me.lbl99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl99.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl99.ForeColor = System.Drawing.Color.Black
        Me.lbl99.Location = New System.Drawing.Point(523, 652)
        Me.lbl99.Name = "lbl99"
        Me.lbl99.Size = New System.Drawing.Size(57, 57)
        Me.lbl99.TabIndex = 98
        Me.lbl99.Tag = "99"
        Me.lbl99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl98
        '
        Me.lbl98.BackColor = System.Drawing.Color.Black
        Me.lbl98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl98.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl98.ForeColor = System.Drawing.Color.Black
        Me.lbl98.Location = New System.Drawing.Point(460, 652)
        Me.lbl98.Name = "lbl98"
        Me.lbl98.Size = New System.Drawing.Size(57, 57)
        Me.lbl98.TabIndex = 97
        Me.lbl98.Tag = "98"
        Me.lbl98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl97
        '
        Me.lbl97.BackColor = System.Drawing.Color.Black
        Me.lbl97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl97.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl97.ForeColor = System.Drawing.Color.Black
        Me.lbl97.Location = New System.Drawing.Point(397, 652)
        Me.lbl97.Name = "lbl97"
        Me.lbl97.Size = New System.Drawing.Size(57, 57)
        Me.lbl97.TabIndex = 96
        Me.lbl97.Tag = "97"
        Me.lbl97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl96
        '
        Me.lbl96.BackColor = System.Drawing.Color.Black
        Me.lbl96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl96.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl96.ForeColor = System.Drawing.Color.Black
        Me.lbl96.Location = New System.Drawing.Point(334, 652)
        Me.lbl96.Name = "lbl96"
        Me.lbl96.Size = New System.Drawing.Size(57, 57)
        Me.lbl96.TabIndex = 95
        Me.lbl96.Tag = "96"
        Me.lbl96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl95
        '
        Me.lbl95.BackColor = System.Drawing.Color.Black
        Me.lbl95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl95.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl95.ForeColor = System.Drawing.Color.Black
        Me.lbl95.Location = New System.Drawing.Point(271, 652)
        Me.lbl95.Name = "lbl95"
        Me.lbl95.Size = New System.Drawing.Size(57, 57)
        Me.lbl95.TabIndex = 94
        Me.lbl95.Tag = "95"
        Me.lbl95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl94
        '
        Me.lbl94.BackColor = System.Drawing.Color.Black
        Me.lbl94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl94.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl94.ForeColor = System.Drawing.Color.Black
        Me.lbl94.Location = New System.Drawing.Point(208, 652)
        Me.lbl94.Name = "lbl94"
        Me.lbl94.Size = New System.Drawing.Size(57, 57)
        Me.lbl94.TabIndex = 93
        Me.lbl94.Tag = "94"
        Me.lbl94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl93
        '
        Me.lbl93.BackColor = System.Drawing.Color.Black
        Me.lbl93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl93.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl93.ForeColor = System.Drawing.Color.Black
        Me.lbl93.Location = New System.Drawing.Point(145, 652)
        Me.lbl93.Name = "lbl93"
        Me.lbl93.Size = New System.Drawing.Size(57, 57)
        Me.lbl93.TabIndex = 92
        Me.lbl93.Tag = "93"
        Me.lbl93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl92
        '
        Me.lbl92.BackColor = System.Drawing.Color.Black
        Me.lbl92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl92.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl92.ForeColor = System.Drawing.Color.Black
        Me.lbl92.Location = New System.Drawing.Point(82, 652)
        Me.lbl92.Name = "lbl92"
        Me.lbl92.Size = New System.Drawing.Size(57, 57)
        Me.lbl92.TabIndex = 91
        Me.lbl92.Tag = "92"
        Me.lbl92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl91
        '
        Me.lbl91.BackColor = System.Drawing.Color.Red
        Me.lbl91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl91.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl91.ForeColor = System.Drawing.Color.Red
        Me.lbl91.Location = New System.Drawing.Point(19, 652)
        Me.lbl91.Name = "lbl91"
        Me.lbl91.Size = New System.Drawing.Size(57, 57)
        Me.lbl91.TabIndex = 90
        Me.lbl91.Tag = "91"
        Me.lbl91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl90
        '
        Me.lbl90.BackColor = System.Drawing.Color.Black
        Me.lbl90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl90.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl90.ForeColor = System.Drawing.Color.Black
        Me.lbl90.Location = New System.Drawing.Point(586, 586)
        Me.lbl90.Name = "lbl90"
        Me.lbl90.Size = New System.Drawing.Size(57, 57)
        Me.lbl90.TabIndex = 89
        Me.lbl90.Tag = "90"
        Me.lbl90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl89
        '
        Me.lbl89.BackColor = System.Drawing.Color.Black
        Me.lbl89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl89.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl89.ForeColor = System.Drawing.Color.Black
        Me.lbl89.Location = New System.Drawing.Point(523, 586)
        Me.lbl89.Name = "lbl89"
        Me.lbl89.Size = New System.Drawing.Size(57, 57)
        Me.lbl89.TabIndex = 88
        Me.lbl89.Tag = "89"
        Me.lbl89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl88
        '
        Me.lbl88.BackColor = System.Drawing.Color.Black
        Me.lbl88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl88.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl88.ForeColor = System.Drawing.Color.Black
        Me.lbl88.Location = New System.Drawing.Point(460, 586)
        Me.lbl88.Name = "lbl88"
        Me.lbl88.Size = New System.Drawing.Size(57, 57)
        Me.lbl88.TabIndex = 87
        Me.lbl88.Tag = "88"
        Me.lbl88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl87
        '
        Me.lbl87.BackColor = System.Drawing.Color.Black
        Me.lbl87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl87.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl87.ForeColor = System.Drawing.Color.Black
        Me.lbl87.Location = New System.Drawing.Point(397, 586)
        Me.lbl87.Name = "lbl87"
        Me.lbl87.Size = New System.Drawing.Size(57, 57)
        Me.lbl87.TabIndex = 86
        Me.lbl87.Tag = "87"
        Me.lbl87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl86
        '
        Me.lbl86.BackColor = System.Drawing.Color.Black
        Me.lbl86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl86.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl86.ForeColor = System.Drawing.Color.Black
        Me.lbl86.Location = New System.Drawing.Point(334, 586)
        Me.lbl86.Name = "lbl86"
        Me.lbl86.Size = New System.Drawing.Size(57, 57)
        Me.lbl86.TabIndex = 85
        Me.lbl86.Tag = "86"
        Me.lbl86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl85
        '
        Me.lbl85.BackColor = System.Drawing.Color.Black
        Me.lbl85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl85.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl85.ForeColor = System.Drawing.Color.Black
        Me.lbl85.Location = New System.Drawing.Point(271, 586)
        Me.lbl85.Name = "lbl85"
        Me.lbl85.Size = New System.Drawing.Size(57, 57)
        Me.lbl85.TabIndex = 84
        Me.lbl85.Tag = "85"
        Me.lbl85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl84
        '
        Me.lbl84.BackColor = System.Drawing.Color.Black
        Me.lbl84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl84.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl84.ForeColor = System.Drawing.Color.Black
        Me.lbl84.Location = New System.Drawing.Point(208, 586)
        Me.lbl84.Name = "lbl84"
        Me.lbl84.Size = New System.Drawing.Size(57, 57)
        Me.lbl84.TabIndex = 83
        Me.lbl84.Tag = "84"
        Me.lbl84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl83
        '
        Me.lbl83.BackColor = System.Drawing.Color.Black
        Me.lbl83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl83.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl83.ForeColor = System.Drawing.Color.Black
        Me.lbl83.Location = New System.Drawing.Point(145, 586)
        Me.lbl83.Name = "lbl83"
        Me.lbl83.Size = New System.Drawing.Size(57, 57)
        Me.lbl83.TabIndex = 82
        Me.lbl83.Tag = "83"
        Me.lbl83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl82
        '
        Me.lbl82.BackColor = System.Drawing.Color.Black
        Me.lbl82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl82.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl82.ForeColor = System.Drawing.Color.Black
        Me.lbl82.Location = New System.Drawing.Point(82, 586)
        Me.lbl82.Name = "lbl82"
        Me.lbl82.Size = New System.Drawing.Size(57, 57)
        Me.lbl82.TabIndex = 81
        Me.lbl82.Tag = "82"
        Me.lbl82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl81
        '
        Me.lbl81.BackColor = System.Drawing.Color.Red
        Me.lbl81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl81.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl81.ForeColor = System.Drawing.Color.Red
        Me.lbl81.Location = New System.Drawing.Point(19, 586)
        Me.lbl81.Name = "lbl81"
        Me.lbl81.Size = New System.Drawing.Size(57, 57)
        Me.lbl81.TabIndex = 80
        Me.lbl81.Tag = "81"
        Me.lbl81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl80
        '
        Me.lbl80.BackColor = System.Drawing.Color.Black
        Me.lbl80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl80.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl80.ForeColor = System.Drawing.Color.Black
        Me.lbl80.Location = New System.Drawing.Point(586, 515)
        Me.lbl80.Name = "lbl80"
        Me.lbl80.Size = New System.Drawing.Size(57, 57)
        Me.lbl80.TabIndex = 79
        Me.lbl80.Tag = "80"
        Me.lbl80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl79
        '
        Me.lbl79.BackColor = System.Drawing.Color.Black
        Me.lbl79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl79.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl79.ForeColor = System.Drawing.Color.Black
        Me.lbl79.Location = New System.Drawing.Point(523, 515)
        Me.lbl79.Name = "lbl79"
        Me.lbl79.Size = New System.Drawing.Size(57, 57)
        Me.lbl79.TabIndex = 78
        Me.lbl79.Tag = "79"
        Me.lbl79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl78
        '
        Me.lbl78.BackColor = System.Drawing.Color.Black
        Me.lbl78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl78.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl78.ForeColor = System.Drawing.Color.Black
        Me.lbl78.Location = New System.Drawing.Point(460, 515)
        Me.lbl78.Name = "lbl78"
        Me.lbl78.Size = New System.Drawing.Size(57, 57)
        Me.lbl78.TabIndex = 77
        Me.lbl78.Tag = "78"
        Me.lbl78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl77
        '
        Me.lbl77.BackColor = System.Drawing.Color.Black
        Me.lbl77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl77.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl77.ForeColor = System.Drawing.Color.Black
        Me.lbl77.Location = New System.Drawing.Point(397, 515)
        Me.lbl77.Name = "lbl77"
        Me.lbl77.Size = New System.Drawing.Size(57, 57)
        Me.lbl77.TabIndex = 76
        Me.lbl77.Tag = "77"
        Me.lbl77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl76
        '
        Me.lbl76.BackColor = System.Drawing.Color.Black
        Me.lbl76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl76.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl76.ForeColor = System.Drawing.Color.Black
        Me.lbl76.Location = New System.Drawing.Point(334, 515)
        Me.lbl76.Name = "lbl76"
        Me.lbl76.Size = New System.Drawing.Size(57, 57)
        Me.lbl76.TabIndex = 75
        Me.lbl76.Tag = "76"
        Me.lbl76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl75
        '
        Me.lbl75.BackColor = System.Drawing.Color.Black
        Me.lbl75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl75.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl75.ForeColor = System.Drawing.Color.Black
        Me.lbl75.Location = New System.Drawing.Point(271, 515)
        Me.lbl75.Name = "lbl75"
        Me.lbl75.Size = New System.Drawing.Size(57, 57)
        Me.lbl75.TabIndex = 74
        Me.lbl75.Tag = "75"
        Me.lbl75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl74
        '
        Me.lbl74.BackColor = System.Drawing.Color.Black
        Me.lbl74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl74.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl74.ForeColor = System.Drawing.Color.Black
        Me.lbl74.Location = New System.Drawing.Point(208, 515)
        Me.lbl74.Name = "lbl74"
        Me.lbl74.Size = New System.Drawing.Size(57, 57)
        Me.lbl74.TabIndex = 73
        Me.lbl74.Tag = "74"
        Me.lbl74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl73
        '
        Me.lbl73.BackColor = System.Drawing.Color.Black
        Me.lbl73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl73.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl73.ForeColor = System.Drawing.Color.Black
        Me.lbl73.Location = New System.Drawing.Point(145, 515)
        Me.lbl73.Name = "lbl73"
        Me.lbl73.Size = New System.Drawing.Size(57, 57)
        Me.lbl73.TabIndex = 72
        Me.lbl73.Tag = "73"
        Me.lbl73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl72
        '
        Me.lbl72.BackColor = System.Drawing.Color.Black
        Me.lbl72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl72.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl72.ForeColor = System.Drawing.Color.Black
        Me.lbl72.Location = New System.Drawing.Point(82, 515)
        Me.lbl72.Name = "lbl72"
        Me.lbl72.Size = New System.Drawing.Size(57, 57)
        Me.lbl72.TabIndex = 71
        Me.lbl72.Tag = "72"
        Me.lbl72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl71
        '
        Me.lbl71.BackColor = System.Drawing.Color.Red
        Me.lbl71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl71.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl71.ForeColor = System.Drawing.Color.Red
        Me.lbl71.Location = New System.Drawing.Point(19, 515)
        Me.lbl71.Name = "lbl71"
        Me.lbl71.Size = New System.Drawing.Size(57, 57)
        Me.lbl71.TabIndex = 70
        Me.lbl71.Tag = "71"
        Me.lbl71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl70
        '
        Me.lbl70.BackColor = System.Drawing.Color.Black
        Me.lbl70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl70.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl70.ForeColor = System.Drawing.Color.Black
        Me.lbl70.Location = New System.Drawing.Point(586, 444)
        Me.lbl70.Name = "lbl70"
        Me.lbl70.Size = New System.Drawing.Size(57, 57)
        Me.lbl70.TabIndex = 69
        Me.lbl70.Tag = "70"
        Me.lbl70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl69
        '
        Me.lbl69.BackColor = System.Drawing.Color.Black
        Me.lbl69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl69.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl69.ForeColor = System.Drawing.Color.Black
        Me.lbl69.Location = New System.Drawing.Point(523, 444)
        Me.lbl69.Name = "lbl69"
        Me.lbl69.Size = New System.Drawing.Size(57, 57)
        Me.lbl69.TabIndex = 68
        Me.lbl69.Tag = "69"
        Me.lbl69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl68
        '
        Me.lbl68.BackColor = System.Drawing.Color.Black
        Me.lbl68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl68.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl68.ForeColor = System.Drawing.Color.Black
        Me.lbl68.Location = New System.Drawing.Point(460, 444)
        Me.lbl68.Name = "lbl68"
        Me.lbl68.Size = New System.Drawing.Size(57, 57)
        Me.lbl68.TabIndex = 67
        Me.lbl68.Tag = "68"
        Me.lbl68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl67
        '
        Me.lbl67.BackColor = System.Drawing.Color.Black
        Me.lbl67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl67.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl67.ForeColor = System.Drawing.Color.Black
        Me.lbl67.Location = New System.Drawing.Point(397, 444)
        Me.lbl67.Name = "lbl67"
        Me.lbl67.Size = New System.Drawing.Size(57, 57)
        Me.lbl67.TabIndex = 66
        Me.lbl67.Tag = "67"
        Me.lbl67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl66
        '
        Me.lbl66.BackColor = System.Drawing.Color.Black
        Me.lbl66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl66.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl66.ForeColor = System.Drawing.Color.Black
        Me.lbl66.Location = New System.Drawing.Point(334, 444)
        Me.lbl66.Name = "lbl66"
        Me.lbl66.Size = New System.Drawing.Size(57, 57)
        Me.lbl66.TabIndex = 65
        Me.lbl66.Tag = "66"
        Me.lbl66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl65
        '
        Me.lbl65.BackColor = System.Drawing.Color.Black
        Me.lbl65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl65.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl65.ForeColor = System.Drawing.Color.Black
        Me.lbl65.Location = New System.Drawing.Point(271, 444)
        Me.lbl65.Name = "lbl65"
        Me.lbl65.Size = New System.Drawing.Size(57, 57)
        Me.lbl65.TabIndex = 64
        Me.lbl65.Tag = "65"
        Me.lbl65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl64
        '
        Me.lbl64.BackColor = System.Drawing.Color.Black
        Me.lbl64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl64.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl64.ForeColor = System.Drawing.Color.Black
        Me.lbl64.Location = New System.Drawing.Point(208, 444)
        Me.lbl64.Name = "lbl64"
        Me.lbl64.Size = New System.Drawing.Size(57, 57)
        Me.lbl64.TabIndex = 63
        Me.lbl64.Tag = "64"
        Me.lbl64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl63
        '
        Me.lbl63.BackColor = System.Drawing.Color.Black
        Me.lbl63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl63.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl63.ForeColor = System.Drawing.Color.Black
        Me.lbl63.Location = New System.Drawing.Point(145, 444)
        Me.lbl63.Name = "lbl63"
        Me.lbl63.Size = New System.Drawing.Size(57, 57)
        Me.lbl63.TabIndex = 62
        Me.lbl63.Tag = "63"
        Me.lbl63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl62
        '
        Me.lbl62.BackColor = System.Drawing.Color.Black
        Me.lbl62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl62.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl62.ForeColor = System.Drawing.Color.Black
        Me.lbl62.Location = New System.Drawing.Point(82, 444)
        Me.lbl62.Name = "lbl62"
        Me.lbl62.Size = New System.Drawing.Size(57, 57)
        Me.lbl62.TabIndex = 61
        Me.lbl62.Tag = "62"
        Me.lbl62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl61
        '
        Me.lbl61.BackColor = System.Drawing.Color.Red
        Me.lbl61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl61.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl61.ForeColor = System.Drawing.Color.Red
        Me.lbl61.Location = New System.Drawing.Point(19, 444)
        Me.lbl61.Name = "lbl61"
        Me.lbl61.Size = New System.Drawing.Size(57, 57)
        Me.lbl61.TabIndex = 60
        Me.lbl61.Tag = "61"
        Me.lbl61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl60
        '
        Me.lbl60.BackColor = System.Drawing.Color.Black
        Me.lbl60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl60.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl60.ForeColor = System.Drawing.Color.Black
        Me.lbl60.Location = New System.Drawing.Point(586, 375)
        Me.lbl60.Name = "lbl60"
        Me.lbl60.Size = New System.Drawing.Size(57, 57)
        Me.lbl60.TabIndex = 59
        Me.lbl60.Tag = "60"
        Me.lbl60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl59
        '
        Me.lbl59.BackColor = System.Drawing.Color.Black
        Me.lbl59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl59.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl59.ForeColor = System.Drawing.Color.Black
        Me.lbl59.Location = New System.Drawing.Point(523, 375)
        Me.lbl59.Name = "lbl59"
        Me.lbl59.Size = New System.Drawing.Size(57, 57)
        Me.lbl59.TabIndex = 58
        Me.lbl59.Tag = "59"
        Me.lbl59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl58
        '
        Me.lbl58.BackColor = System.Drawing.Color.Black
        Me.lbl58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl58.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl58.ForeColor = System.Drawing.Color.Black
        Me.lbl58.Location = New System.Drawing.Point(460, 375)
        Me.lbl58.Name = "lbl58"
        Me.lbl58.Size = New System.Drawing.Size(57, 57)
        Me.lbl58.TabIndex = 57
        Me.lbl58.Tag = "58"
        Me.lbl58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl57
        '
        Me.lbl57.BackColor = System.Drawing.Color.Black
        Me.lbl57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl57.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl57.ForeColor = System.Drawing.Color.Black
        Me.lbl57.Location = New System.Drawing.Point(397, 375)
        Me.lbl57.Name = "lbl57"
        Me.lbl57.Size = New System.Drawing.Size(57, 57)
        Me.lbl57.TabIndex = 56
        Me.lbl57.Tag = "57"
        Me.lbl57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl56
        '
        Me.lbl56.BackColor = System.Drawing.Color.Black
        Me.lbl56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl56.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl56.ForeColor = System.Drawing.Color.Black
        Me.lbl56.Location = New System.Drawing.Point(334, 375)
        Me.lbl56.Name = "lbl56"
        Me.lbl56.Size = New System.Drawing.Size(57, 57)
        Me.lbl56.TabIndex = 55
        Me.lbl56.Tag = "56"
        Me.lbl56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl55
        '
        Me.lbl55.BackColor = System.Drawing.Color.Black
        Me.lbl55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl55.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl55.ForeColor = System.Drawing.Color.Black
        Me.lbl55.Location = New System.Drawing.Point(271, 375)
        Me.lbl55.Name = "lbl55"
        Me.lbl55.Size = New System.Drawing.Size(57, 57)
        Me.lbl55.TabIndex = 54
        Me.lbl55.Tag = "55"
        Me.lbl55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl54
        '
        Me.lbl54.BackColor = System.Drawing.Color.Black
        Me.lbl54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl54.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl54.ForeColor = System.Drawing.Color.Black
        Me.lbl54.Location = New System.Drawing.Point(208, 375)
        Me.lbl54.Name = "lbl54"
        Me.lbl54.Size = New System.Drawing.Size(57, 57)
        Me.lbl54.TabIndex = 53
        Me.lbl54.Tag = "54"
        Me.lbl54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl53
        '
        Me.lbl53.BackColor = System.Drawing.Color.Black
        Me.lbl53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl53.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl53.ForeColor = System.Drawing.Color.Black
        Me.lbl53.Location = New System.Drawing.Point(145, 375)
        Me.lbl53.Name = "lbl53"
        Me.lbl53.Size = New System.Drawing.Size(57, 57)
        Me.lbl53.TabIndex = 52
        Me.lbl53.Tag = "53"
        Me.lbl53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl52
        '
        Me.lbl52.BackColor = System.Drawing.Color.Black
        Me.lbl52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl52.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl52.ForeColor = System.Drawing.Color.Black
        Me.lbl52.Location = New System.Drawing.Point(82, 375)
        Me.lbl52.Name = "lbl52"
        Me.lbl52.Size = New System.Drawing.Size(57, 57)
        Me.lbl52.TabIndex = 51
        Me.lbl52.Tag = "52"
        Me.lbl52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl51
        '
        Me.lbl51.BackColor = System.Drawing.Color.Red
        Me.lbl51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl51.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl51.ForeColor = System.Drawing.Color.Red
        Me.lbl51.Location = New System.Drawing.Point(19, 375)
        Me.lbl51.Name = "lbl51"
        Me.lbl51.Size = New System.Drawing.Size(57, 57)
        Me.lbl51.TabIndex = 50
        Me.lbl51.Tag = "51"
        Me.lbl51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl50
        '
        Me.lbl50.BackColor = System.Drawing.Color.Black
        Me.lbl50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl50.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl50.ForeColor = System.Drawing.Color.Black
        Me.lbl50.Location = New System.Drawing.Point(586, 302)
        Me.lbl50.Name = "lbl50"
        Me.lbl50.Size = New System.Drawing.Size(57, 57)
        Me.lbl50.TabIndex = 49
        Me.lbl50.Tag = "50"
        Me.lbl50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49
        '
        Me.lbl49.BackColor = System.Drawing.Color.Black
        Me.lbl49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49.ForeColor = System.Drawing.Color.Black
        Me.lbl49.Location = New System.Drawing.Point(523, 302)
        Me.lbl49.Name = "lbl49"
        Me.lbl49.Size = New System.Drawing.Size(57, 57)
        Me.lbl49.TabIndex = 48
        Me.lbl49.Tag = "49"
        Me.lbl49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48
        '
        Me.lbl48.BackColor = System.Drawing.Color.Black
        Me.lbl48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48.ForeColor = System.Drawing.Color.Black
        Me.lbl48.Location = New System.Drawing.Point(460, 302)
        Me.lbl48.Name = "lbl48"
        Me.lbl48.Size = New System.Drawing.Size(57, 57)
        Me.lbl48.TabIndex = 47
        Me.lbl48.Tag = "48"
        Me.lbl48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47
        '
        Me.lbl47.BackColor = System.Drawing.Color.Black
        Me.lbl47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47.ForeColor = System.Drawing.Color.Black
        Me.lbl47.Location = New System.Drawing.Point(397, 302)
        Me.lbl47.Name = "lbl47"
        Me.lbl47.Size = New System.Drawing.Size(57, 57)
        Me.lbl47.TabIndex = 46
        Me.lbl47.Tag = "47"
        Me.lbl47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46
        '
        Me.lbl46.BackColor = System.Drawing.Color.Black
        Me.lbl46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46.ForeColor = System.Drawing.Color.Black
        Me.lbl46.Location = New System.Drawing.Point(334, 302)
        Me.lbl46.Name = "lbl46"
        Me.lbl46.Size = New System.Drawing.Size(57, 57)
        Me.lbl46.TabIndex = 45
        Me.lbl46.Tag = "46"
        Me.lbl46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45
        '
        Me.lbl45.BackColor = System.Drawing.Color.Black
        Me.lbl45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45.ForeColor = System.Drawing.Color.Black
        Me.lbl45.Location = New System.Drawing.Point(271, 302)
        Me.lbl45.Name = "lbl45"
        Me.lbl45.Size = New System.Drawing.Size(57, 57)
        Me.lbl45.TabIndex = 44
        Me.lbl45.Tag = "45"
        Me.lbl45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44
        '
        Me.lbl44.BackColor = System.Drawing.Color.Black
        Me.lbl44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44.ForeColor = System.Drawing.Color.Black
        Me.lbl44.Location = New System.Drawing.Point(208, 302)
        Me.lbl44.Name = "lbl44"
        Me.lbl44.Size = New System.Drawing.Size(57, 57)
        Me.lbl44.TabIndex = 43
        Me.lbl44.Tag = "44"
        Me.lbl44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43
        '
        Me.lbl43.BackColor = System.Drawing.Color.Black
        Me.lbl43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl43.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl43.ForeColor = System.Drawing.Color.Black
        Me.lbl43.Location = New System.Drawing.Point(145, 302)
        Me.lbl43.Name = "lbl43"
        Me.lbl43.Size = New System.Drawing.Size(57, 57)
        Me.lbl43.TabIndex = 42
        Me.lbl43.Tag = "43"
        Me.lbl43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl42
        '
        Me.lbl42.BackColor = System.Drawing.Color.Black
        Me.lbl42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl42.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl42.ForeColor = System.Drawing.Color.Black
        Me.lbl42.Location = New System.Drawing.Point(82, 302)
        Me.lbl42.Name = "lbl42"
        Me.lbl42.Size = New System.Drawing.Size(57, 57)
        Me.lbl42.TabIndex = 41
        Me.lbl42.Tag = "42"
        Me.lbl42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl41
        '
        Me.lbl41.BackColor = System.Drawing.Color.Red
        Me.lbl41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl41.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl41.ForeColor = System.Drawing.Color.Red
        Me.lbl41.Location = New System.Drawing.Point(19, 302)
        Me.lbl41.Name = "lbl41"
        Me.lbl41.Size = New System.Drawing.Size(57, 57)
        Me.lbl41.TabIndex = 40
        Me.lbl41.Tag = "41"
        Me.lbl41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl40
        '
        Me.lbl40.BackColor = System.Drawing.Color.Black
        Me.lbl40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl40.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl40.ForeColor = System.Drawing.Color.Black
        Me.lbl40.Location = New System.Drawing.Point(586, 232)
        Me.lbl40.Name = "lbl40"
        Me.lbl40.Size = New System.Drawing.Size(57, 57)
        Me.lbl40.TabIndex = 39
        Me.lbl40.Tag = "40"
        Me.lbl40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl39
        '
        Me.lbl39.BackColor = System.Drawing.Color.Black
        Me.lbl39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl39.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl39.ForeColor = System.Drawing.Color.Black
        Me.lbl39.Location = New System.Drawing.Point(523, 232)
        Me.lbl39.Name = "lbl39"
        Me.lbl39.Size = New System.Drawing.Size(57, 57)
        Me.lbl39.TabIndex = 38
        Me.lbl39.Tag = "39"
        Me.lbl39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38
        '
        Me.lbl38.BackColor = System.Drawing.Color.Black
        Me.lbl38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl38.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl38.ForeColor = System.Drawing.Color.Black
        Me.lbl38.Location = New System.Drawing.Point(460, 232)
        Me.lbl38.Name = "lbl38"
        Me.lbl38.Size = New System.Drawing.Size(57, 57)
        Me.lbl38.TabIndex = 37
        Me.lbl38.Tag = "38"
        Me.lbl38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37
        '
        Me.lbl37.BackColor = System.Drawing.Color.Black
        Me.lbl37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl37.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl37.ForeColor = System.Drawing.Color.Black
        Me.lbl37.Location = New System.Drawing.Point(397, 232)
        Me.lbl37.Name = "lbl37"
        Me.lbl37.Size = New System.Drawing.Size(57, 57)
        Me.lbl37.TabIndex = 36
        Me.lbl37.Tag = "37"
        Me.lbl37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36
        '
        Me.lbl36.BackColor = System.Drawing.Color.Black
        Me.lbl36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl36.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl36.ForeColor = System.Drawing.Color.Black
        Me.lbl36.Location = New System.Drawing.Point(334, 232)
        Me.lbl36.Name = "lbl36"
        Me.lbl36.Size = New System.Drawing.Size(57, 57)
        Me.lbl36.TabIndex = 35
        Me.lbl36.Tag = "36"
        Me.lbl36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35
        '
        Me.lbl35.BackColor = System.Drawing.Color.Black
        Me.lbl35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl35.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl35.ForeColor = System.Drawing.Color.Black
        Me.lbl35.Location = New System.Drawing.Point(271, 232)
        Me.lbl35.Name = "lbl35"
        Me.lbl35.Size = New System.Drawing.Size(57, 57)
        Me.lbl35.TabIndex = 34
        Me.lbl35.Tag = "35"
        Me.lbl35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34
        '
        Me.lbl34.BackColor = System.Drawing.Color.Black
        Me.lbl34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl34.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl34.ForeColor = System.Drawing.Color.Black
        Me.lbl34.Location = New System.Drawing.Point(208, 232)
        Me.lbl34.Name = "lbl34"
        Me.lbl34.Size = New System.Drawing.Size(57, 57)
        Me.lbl34.TabIndex = 33
        Me.lbl34.Tag = "34"
        Me.lbl34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33
        '
        Me.lbl33.BackColor = System.Drawing.Color.Black
        Me.lbl33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl33.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl33.ForeColor = System.Drawing.Color.Black
        Me.lbl33.Location = New System.Drawing.Point(145, 232)
        Me.lbl33.Name = "lbl33"
        Me.lbl33.Size = New System.Drawing.Size(57, 57)
        Me.lbl33.TabIndex = 32
        Me.lbl33.Tag = "33"
        Me.lbl33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32
        '
        Me.lbl32.BackColor = System.Drawing.Color.Black
        Me.lbl32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32.ForeColor = System.Drawing.Color.Black
        Me.lbl32.Location = New System.Drawing.Point(82, 232)
        Me.lbl32.Name = "lbl32"
        Me.lbl32.Size = New System.Drawing.Size(57, 57)
        Me.lbl32.TabIndex = 31
        Me.lbl32.Tag = "32"
        Me.lbl32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31
        '
        Me.lbl31.BackColor = System.Drawing.Color.Red
        Me.lbl31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31.ForeColor = System.Drawing.Color.Red
        Me.lbl31.Location = New System.Drawing.Point(19, 232)
        Me.lbl31.Name = "lbl31"
        Me.lbl31.Size = New System.Drawing.Size(57, 57)
        Me.lbl31.TabIndex = 30
        Me.lbl31.Tag = "31"
        Me.lbl31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30
        '
        Me.lbl30.BackColor = System.Drawing.Color.Black
        Me.lbl30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30.ForeColor = System.Drawing.Color.Black
        Me.lbl30.Location = New System.Drawing.Point(586, 163)
        Me.lbl30.Name = "lbl30"
        Me.lbl30.Size = New System.Drawing.Size(57, 57)
        Me.lbl30.TabIndex = 29
        Me.lbl30.Tag = "30"
        Me.lbl30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29
        '
        Me.lbl29.BackColor = System.Drawing.Color.Black
        Me.lbl29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29.ForeColor = System.Drawing.Color.Black
        Me.lbl29.Location = New System.Drawing.Point(523, 163)
        Me.lbl29.Name = "lbl29"
        Me.lbl29.Size = New System.Drawing.Size(57, 57)
        Me.lbl29.TabIndex = 28
        Me.lbl29.Tag = "29"
        Me.lbl29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28
        '
        Me.lbl28.BackColor = System.Drawing.Color.Black
        Me.lbl28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28.ForeColor = System.Drawing.Color.Black
        Me.lbl28.Location = New System.Drawing.Point(460, 163)
        Me.lbl28.Name = "lbl28"
        Me.lbl28.Size = New System.Drawing.Size(57, 57)
        Me.lbl28.TabIndex = 27
        Me.lbl28.Tag = "28"
        Me.lbl28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27
        '
        Me.lbl27.BackColor = System.Drawing.Color.Black
        Me.lbl27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27.ForeColor = System.Drawing.Color.Black
        Me.lbl27.Location = New System.Drawing.Point(397, 163)
        Me.lbl27.Name = "lbl27"
        Me.lbl27.Size = New System.Drawing.Size(57, 57)
        Me.lbl27.TabIndex = 26
        Me.lbl27.Tag = "27"
        Me.lbl27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26
        '
        Me.lbl26.BackColor = System.Drawing.Color.Black
        Me.lbl26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26.ForeColor = System.Drawing.Color.Black
        Me.lbl26.Location = New System.Drawing.Point(334, 163)
        Me.lbl26.Name = "lbl26"
        Me.lbl26.Size = New System.Drawing.Size(57, 57)
        Me.lbl26.TabIndex = 25
        Me.lbl26.Tag = "26"
        Me.lbl26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25
        '
        Me.lbl25.BackColor = System.Drawing.Color.Black
        Me.lbl25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25.ForeColor = System.Drawing.Color.Black
        Me.lbl25.Location = New System.Drawing.Point(271, 163)
        Me.lbl25.Name = "lbl25"
        Me.lbl25.Size = New System.Drawing.Size(57, 57)
        Me.lbl25.TabIndex = 24
        Me.lbl25.Tag = "25"
        Me.lbl25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24
        '
        Me.lbl24.BackColor = System.Drawing.Color.Black
        Me.lbl24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24.ForeColor = System.Drawing.Color.Black
        Me.lbl24.Location = New System.Drawing.Point(208, 163)
        Me.lbl24.Name = "lbl24"
        Me.lbl24.Size = New System.Drawing.Size(57, 57)
        Me.lbl24.TabIndex = 23
        Me.lbl24.Tag = "24"
        Me.lbl24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23
        '
        Me.lbl23.BackColor = System.Drawing.Color.Black
        Me.lbl23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23.ForeColor = System.Drawing.Color.Black
        Me.lbl23.Location = New System.Drawing.Point(145, 163)
        Me.lbl23.Name = "lbl23"
        Me.lbl23.Size = New System.Drawing.Size(57, 57)
        Me.lbl23.TabIndex = 22
        Me.lbl23.Tag = "23"
        Me.lbl23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22
        '
        Me.lbl22.BackColor = System.Drawing.Color.Black
        Me.lbl22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22.ForeColor = System.Drawing.Color.Black
        Me.lbl22.Location = New System.Drawing.Point(82, 163)
        Me.lbl22.Name = "lbl22"
        Me.lbl22.Size = New System.Drawing.Size(57, 57)
        Me.lbl22.TabIndex = 21
        Me.lbl22.Tag = "22"
        Me.lbl22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21
        '
        Me.lbl21.BackColor = System.Drawing.Color.Red
        Me.lbl21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21.ForeColor = System.Drawing.Color.Red
        Me.lbl21.Location = New System.Drawing.Point(19, 163)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.Size = New System.Drawing.Size(57, 57)
        Me.lbl21.TabIndex = 20
        Me.lbl21.Tag = "21"
        Me.lbl21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20
        '
        Me.lbl20.BackColor = System.Drawing.Color.Black
        Me.lbl20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20.ForeColor = System.Drawing.Color.Black
        Me.lbl20.Location = New System.Drawing.Point(586, 95)
        Me.lbl20.Name = "lbl20"
        Me.lbl20.Size = New System.Drawing.Size(57, 57)
        Me.lbl20.TabIndex = 19
        Me.lbl20.Tag = "20"
        Me.lbl20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19
        '
        Me.lbl19.BackColor = System.Drawing.Color.Black
        Me.lbl19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19.ForeColor = System.Drawing.Color.Black
        Me.lbl19.Location = New System.Drawing.Point(523, 95)
        Me.lbl19.Name = "lbl19"
        Me.lbl19.Size = New System.Drawing.Size(57, 57)
        Me.lbl19.TabIndex = 18
        Me.lbl19.Tag = "19"
        Me.lbl19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18
        '
        Me.lbl18.BackColor = System.Drawing.Color.Black
        Me.lbl18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18.ForeColor = System.Drawing.Color.Black
        Me.lbl18.Location = New System.Drawing.Point(460, 95)
        Me.lbl18.Name = "lbl18"
        Me.lbl18.Size = New System.Drawing.Size(57, 57)
        Me.lbl18.TabIndex = 17
        Me.lbl18.Tag = "18"
        Me.lbl18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17
        '
        Me.lbl17.BackColor = System.Drawing.Color.Black
        Me.lbl17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17.ForeColor = System.Drawing.Color.Black
        Me.lbl17.Location = New System.Drawing.Point(397, 95)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.Size = New System.Drawing.Size(57, 57)
        Me.lbl17.TabIndex = 16
        Me.lbl17.Tag = "17"
        Me.lbl17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16
        '
        Me.lbl16.BackColor = System.Drawing.Color.Black
        Me.lbl16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16.ForeColor = System.Drawing.Color.Black
        Me.lbl16.Location = New System.Drawing.Point(334, 95)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(57, 57)
        Me.lbl16.TabIndex = 15
        Me.lbl16.Tag = "16"
        Me.lbl16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15
        '
        Me.lbl15.BackColor = System.Drawing.Color.Black
        Me.lbl15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15.ForeColor = System.Drawing.Color.Black
        Me.lbl15.Location = New System.Drawing.Point(271, 95)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(57, 57)
        Me.lbl15.TabIndex = 14
        Me.lbl15.Tag = "15"
        Me.lbl15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14
        '
        Me.lbl14.BackColor = System.Drawing.Color.Black
        Me.lbl14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14.ForeColor = System.Drawing.Color.Black
        Me.lbl14.Location = New System.Drawing.Point(208, 95)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(57, 57)
        Me.lbl14.TabIndex = 13
        Me.lbl14.Tag = "14"
        Me.lbl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13
        '
        Me.lbl13.BackColor = System.Drawing.Color.Black
        Me.lbl13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13.ForeColor = System.Drawing.Color.Black
        Me.lbl13.Location = New System.Drawing.Point(145, 95)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(57, 57)
        Me.lbl13.TabIndex = 12
        Me.lbl13.Tag = "13"
        Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12
        '
        Me.lbl12.BackColor = System.Drawing.Color.Black
        Me.lbl12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12.ForeColor = System.Drawing.Color.Black
        Me.lbl12.Location = New System.Drawing.Point(82, 95)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(57, 57)
        Me.lbl12.TabIndex = 11
        Me.lbl12.Tag = "12"
        Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11
        '
        Me.lbl11.BackColor = System.Drawing.Color.Red
        Me.lbl11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11.ForeColor = System.Drawing.Color.Red
        Me.lbl11.Location = New System.Drawing.Point(19, 95)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(57, 57)
        Me.lbl11.TabIndex = 10
        Me.lbl11.Tag = "11"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10
        '
        Me.lbl10.BackColor = System.Drawing.Color.Black
        Me.lbl10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10.ForeColor = System.Drawing.Color.Black
        Me.lbl10.Location = New System.Drawing.Point(586, 26)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(57, 57)
        Me.lbl10.TabIndex = 9
        Me.lbl10.Tag = "10"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl09
        '
        Me.lbl09.BackColor = System.Drawing.Color.Black
        Me.lbl09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl09.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl09.ForeColor = System.Drawing.Color.Black
        Me.lbl09.Location = New System.Drawing.Point(523, 26)
        Me.lbl09.Name = "lbl09"
        Me.lbl09.Size = New System.Drawing.Size(57, 57)
        Me.lbl09.TabIndex = 8
        Me.lbl09.Tag = "9"
        Me.lbl09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl08
        '
        Me.lbl08.BackColor = System.Drawing.Color.Black
        Me.lbl08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl08.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl08.ForeColor = System.Drawing.Color.Black
        Me.lbl08.Location = New System.Drawing.Point(460, 26)
        Me.lbl08.Name = "lbl08"
        Me.lbl08.Size = New System.Drawing.Size(57, 57)
        Me.lbl08.TabIndex = 7
        Me.lbl08.Tag = "8"
        Me.lbl08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl07
        '
        Me.lbl07.BackColor = System.Drawing.Color.Black
        Me.lbl07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl07.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl07.ForeColor = System.Drawing.Color.Black
        Me.lbl07.Location = New System.Drawing.Point(397, 26)
        Me.lbl07.Name = "lbl07"
        Me.lbl07.Size = New System.Drawing.Size(57, 57)
        Me.lbl07.TabIndex = 6
        Me.lbl07.Tag = "7"
        Me.lbl07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl06
        '
        Me.lbl06.BackColor = System.Drawing.Color.Black
        Me.lbl06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl06.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl06.ForeColor = System.Drawing.Color.Black
        Me.lbl06.Location = New System.Drawing.Point(334, 26)
        Me.lbl06.Name = "lbl06"
        Me.lbl06.Size = New System.Drawing.Size(57, 57)
        Me.lbl06.TabIndex = 5
        Me.lbl06.Tag = "6"
        Me.lbl06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl05
        '
        Me.lbl05.BackColor = System.Drawing.Color.Black
        Me.lbl05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl05.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl05.ForeColor = System.Drawing.Color.Black
        Me.lbl05.Location = New System.Drawing.Point(271, 26)
        Me.lbl05.Name = "lbl05"
        Me.lbl05.Size = New System.Drawing.Size(57, 57)
        Me.lbl05.TabIndex = 4
        Me.lbl05.Tag = "5"
        Me.lbl05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl04
        '
        Me.lbl04.BackColor = System.Drawing.Color.Black
        Me.lbl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl04.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl04.ForeColor = System.Drawing.Color.Black
        Me.lbl04.Location = New System.Drawing.Point(208, 26)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(57, 57)
        Me.lbl04.TabIndex = 3
        Me.lbl04.Tag = "4"
        Me.lbl04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl03
        '
        Me.lbl03.BackColor = System.Drawing.Color.Black
        Me.lbl03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl03.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl03.ForeColor = System.Drawing.Color.Black
        Me.lbl03.Location = New System.Drawing.Point(145, 26)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.Size = New System.Drawing.Size(57, 57)
        Me.lbl03.TabIndex = 2
        Me.lbl03.Tag = "3"
        Me.lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl02
        '
        Me.lbl02.BackColor = System.Drawing.Color.Black
        Me.lbl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl02.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl02.ForeColor = System.Drawing.Color.Black
        Me.lbl02.Location = New System.Drawing.Point(82, 26)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(57, 57)
        Me.lbl02.TabIndex = 1
        Me.lbl02.Tag = "2"
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl01
        '
        Me.lbl01.BackColor = System.Drawing.Color.Red
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.Red
        Me.lbl01.Location = New System.Drawing.Point(19, 26)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(57, 57)
        Me.lbl01.TabIndex = 0
        Me.lbl01.Tag = "1"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbxActions
        '
        Me.gbxActions.BackColor = System.Drawing.Color.Black
        Me.gbxActions.Controls.Add(Me.btnClues)
        Me.gbxActions.Controls.Add(Me.btnSecond)
        Me.gbxActions.Controls.Add(Me.btnAnswers)
        Me.gbxActions.Controls.Add(Me.btnEnd)
        Me.gbxActions.Controls.Add(Me.btnStart)
        Me.gbxActions.Controls.Add(Me.txtWord)
        Me.gbxActions.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxActions.ForeColor = System.Drawing.Color.Yellow
        Me.gbxActions.Location = New System.Drawing.Point(727, 26)
        Me.gbxActions.Name = "gbxActions"
        Me.gbxActions.Size = New System.Drawing.Size(210, 585)
        Me.gbxActions.TabIndex = 1
        Me.gbxActions.TabStop = False
        Me.gbxActions.Text = "Actions"
        '
        'btnEnd
        '
        Me.btnEnd.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnd.ForeColor = System.Drawing.Color.Black
        Me.btnEnd.Location = New System.Drawing.Point(24, 480)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(133, 78)
        Me.btnEnd.TabIndex = 2
        Me.btnEnd.Text = "End"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.ForeColor = System.Drawing.Color.Black
        Me.btnStart.Location = New System.Drawing.Point(24, 86)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(133, 77)
        Me.btnStart.TabIndex = 1
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'txtWord
        '
        Me.txtWord.ForeColor = System.Drawing.Color.Black
        Me.txtWord.Location = New System.Drawing.Point(15, 34)
        Me.txtWord.Name = "txtWord"
        Me.txtWord.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtWord.Size = New System.Drawing.Size(171, 30)
        Me.txtWord.TabIndex = 0
        '
        'btnAnswers
        '
        Me.btnAnswers.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnswers.ForeColor = System.Drawing.Color.Black
        Me.btnAnswers.Location = New System.Drawing.Point(24, 377)
        Me.btnAnswers.Name = "btnAnswers"
        Me.btnAnswers.Size = New System.Drawing.Size(133, 80)
        Me.btnAnswers.TabIndex = 3
        Me.btnAnswers.Text = "Show Answer"
        Me.btnAnswers.UseVisualStyleBackColor = True
        '
        'btnSecond
        '
        Me.btnSecond.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSecond.ForeColor = System.Drawing.Color.Black
        Me.btnSecond.Location = New System.Drawing.Point(24, 179)
        Me.btnSecond.Name = "btnSecond"
        Me.btnSecond.Size = New System.Drawing.Size(133, 79)
        Me.btnSecond.TabIndex = 4
        Me.btnSecond.Text = "Show Second"
        Me.btnSecond.UseVisualStyleBackColor = True
        '
        'btnClues
        '
        Me.btnClues.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClues.ForeColor = System.Drawing.Color.Black
        Me.btnClues.Location = New System.Drawing.Point(24, 275)
        Me.btnClues.Name = "btnClues"
        Me.btnClues.Size = New System.Drawing.Size(133, 80)
        Me.btnClues.TabIndex = 5
        Me.btnClues.Text = "Show Clues"
        Me.btnClues.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1230, 733)
        Me.Controls.Add(Me.gbxActions)
        Me.Controls.Add(Me.gbxWords)
        Me.Name = "Form1"
        Me.Text = "X Word"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gbxWords.ResumeLayout(False)
        Me.gbxActions.ResumeLayout(False)
        Me.gbxActions.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbxWords As System.Windows.Forms.GroupBox
    Friend WithEvents lbl01 As System.Windows.Forms.Label
    Friend WithEvents lbl02 As System.Windows.Forms.Label
    Friend WithEvents lbl03 As System.Windows.Forms.Label
    Friend WithEvents lbl04 As System.Windows.Forms.Label
    Friend WithEvents lbl05 As System.Windows.Forms.Label
    Friend WithEvents lbl06 As System.Windows.Forms.Label
    Friend WithEvents lbl07 As System.Windows.Forms.Label
    Friend WithEvents lbl08 As System.Windows.Forms.Label
    Friend WithEvents lbl09 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lbl13 As System.Windows.Forms.Label
    Friend WithEvents lbl14 As System.Windows.Forms.Label
    Friend WithEvents lbl15 As System.Windows.Forms.Label
    Friend WithEvents lbl16 As System.Windows.Forms.Label
    Friend WithEvents lbl17 As System.Windows.Forms.Label
    Friend WithEvents lbl18 As System.Windows.Forms.Label
    Friend WithEvents lbl19 As System.Windows.Forms.Label
    Friend WithEvents lbl20 As System.Windows.Forms.Label
    Friend WithEvents lbl21 As System.Windows.Forms.Label
    Friend WithEvents lbl22 As System.Windows.Forms.Label
    Friend WithEvents lbl23 As System.Windows.Forms.Label
    Friend WithEvents lbl24 As System.Windows.Forms.Label
    Friend WithEvents lbl25 As System.Windows.Forms.Label
    Friend WithEvents lbl26 As System.Windows.Forms.Label
    Friend WithEvents lbl27 As System.Windows.Forms.Label
    Friend WithEvents lbl28 As System.Windows.Forms.Label
    Friend WithEvents lbl29 As System.Windows.Forms.Label
    Friend WithEvents lbl30 As System.Windows.Forms.Label
    Friend WithEvents lbl31 As System.Windows.Forms.Label
    Friend WithEvents lbl32 As System.Windows.Forms.Label
    Friend WithEvents lbl33 As System.Windows.Forms.Label
    Friend WithEvents lbl34 As System.Windows.Forms.Label
    Friend WithEvents lbl35 As System.Windows.Forms.Label
    Friend WithEvents lbl36 As System.Windows.Forms.Label
    Friend WithEvents lbl37 As System.Windows.Forms.Label
    Friend WithEvents lbl38 As System.Windows.Forms.Label
    Friend WithEvents lbl39 As System.Windows.Forms.Label
    Friend WithEvents lbl40 As System.Windows.Forms.Label
    Friend WithEvents lbl41 As System.Windows.Forms.Label
    Friend WithEvents lbl42 As System.Windows.Forms.Label
    Friend WithEvents lbl43 As System.Windows.Forms.Label
    Friend WithEvents lbl44 As System.Windows.Forms.Label
    Friend WithEvents lbl45 As System.Windows.Forms.Label
    Friend WithEvents lbl46 As System.Windows.Forms.Label
    Friend WithEvents lbl47 As System.Windows.Forms.Label
    Friend WithEvents lbl48 As System.Windows.Forms.Label
    Friend WithEvents lbl49 As System.Windows.Forms.Label
    Friend WithEvents lbl50 As System.Windows.Forms.Label
    Friend WithEvents lbl51 As System.Windows.Forms.Label
    Friend WithEvents lbl52 As System.Windows.Forms.Label
    Friend WithEvents lbl53 As System.Windows.Forms.Label
    Friend WithEvents lbl54 As System.Windows.Forms.Label
    Friend WithEvents lbl55 As System.Windows.Forms.Label
    Friend WithEvents lbl56 As System.Windows.Forms.Label
    Friend WithEvents lbl57 As System.Windows.Forms.Label
    Friend WithEvents lbl58 As System.Windows.Forms.Label
    Friend WithEvents lbl59 As System.Windows.Forms.Label
    Friend WithEvents lbl60 As System.Windows.Forms.Label
    Friend WithEvents lbl61 As System.Windows.Forms.Label
    Friend WithEvents lbl62 As System.Windows.Forms.Label
    Friend WithEvents lbl63 As System.Windows.Forms.Label
    Friend WithEvents lbl64 As System.Windows.Forms.Label
    Friend WithEvents lbl65 As System.Windows.Forms.Label
    Friend WithEvents lbl66 As System.Windows.Forms.Label
    Friend WithEvents lbl67 As System.Windows.Forms.Label
    Friend WithEvents lbl68 As System.Windows.Forms.Label
    Friend WithEvents lbl69 As System.Windows.Forms.Label
    Friend WithEvents lbl70 As System.Windows.Forms.Label
    Friend WithEvents lbl71 As System.Windows.Forms.Label
    Friend WithEvents lbl72 As System.Windows.Forms.Label
    Friend WithEvents lbl73 As System.Windows.Forms.Label
    Friend WithEvents lbl74 As System.Windows.Forms.Label
    Friend WithEvents lbl75 As System.Windows.Forms.Label
    Friend WithEvents lbl76 As System.Windows.Forms.Label
    Friend WithEvents lbl77 As System.Windows.Forms.Label
    Friend WithEvents lbl78 As System.Windows.Forms.Label
    Friend WithEvents lbl79 As System.Windows.Forms.Label
    Friend WithEvents lbl80 As System.Windows.Forms.Label
    Friend WithEvents lbl81 As System.Windows.Forms.Label
    Friend WithEvents lbl82 As System.Windows.Forms.Label
    Friend WithEvents lbl83 As System.Windows.Forms.Label
    Friend WithEvents lbl84 As System.Windows.Forms.Label
    Friend WithEvents lbl85 As System.Windows.Forms.Label
    Friend WithEvents lbl86 As System.Windows.Forms.Label
    Friend WithEvents lbl87 As System.Windows.Forms.Label
    Friend WithEvents lbl88 As System.Windows.Forms.Label
    Friend WithEvents lbl89 As System.Windows.Forms.Label
    Friend WithEvents lbl90 As System.Windows.Forms.Label
    Friend WithEvents lbl91 As System.Windows.Forms.Label
    Friend WithEvents lbl92 As System.Windows.Forms.Label
    Friend WithEvents lbl93 As System.Windows.Forms.Label
    Friend WithEvents lbl94 As System.Windows.Forms.Label
    Friend WithEvents lbl95 As System.Windows.Forms.Label
    Friend WithEvents lbl96 As System.Windows.Forms.Label
    Friend WithEvents lbl97 As System.Windows.Forms.Label
    Friend WithEvents lbl98 As System.Windows.Forms.Label
    Friend WithEvents lbl99 As System.Windows.Forms.Label
    Friend WithEvents lbl100 As System.Windows.Forms.Label
    Friend WithEvents gbxActions As System.Windows.Forms.GroupBox
    Friend WithEvents txtWord As System.Windows.Forms.TextBox
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnSecond As System.Windows.Forms.Button
    Friend WithEvents btnClues As System.Windows.Forms.Button
    Friend WithEvents btnAnswers As System.Windows.Forms.Button
    Friend WithEvents btnEnd As System.Windows.Forms.Button
End Class
