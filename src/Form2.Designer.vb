<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CheckBox90 = New System.Windows.Forms.CheckBox
        Me.CheckBox89 = New System.Windows.Forms.CheckBox
        Me.CheckBox88 = New System.Windows.Forms.CheckBox
        Me.CheckBox87 = New System.Windows.Forms.CheckBox
        Me.CheckBox86 = New System.Windows.Forms.CheckBox
        Me.CheckBox85 = New System.Windows.Forms.CheckBox
        Me.CheckBox84 = New System.Windows.Forms.CheckBox
        Me.CheckBox83 = New System.Windows.Forms.CheckBox
        Me.CheckBox82 = New System.Windows.Forms.CheckBox
        Me.CheckBox81 = New System.Windows.Forms.CheckBox
        Me.CheckBox80 = New System.Windows.Forms.CheckBox
        Me.CheckBox79 = New System.Windows.Forms.CheckBox
        Me.CheckBox78 = New System.Windows.Forms.CheckBox
        Me.CheckBox77 = New System.Windows.Forms.CheckBox
        Me.CheckBox76 = New System.Windows.Forms.CheckBox
        Me.CheckBox75 = New System.Windows.Forms.CheckBox
        Me.CheckBox74 = New System.Windows.Forms.CheckBox
        Me.CheckBox73 = New System.Windows.Forms.CheckBox
        Me.CheckBox72 = New System.Windows.Forms.CheckBox
        Me.CheckBox71 = New System.Windows.Forms.CheckBox
        Me.CheckBox70 = New System.Windows.Forms.CheckBox
        Me.CheckBox69 = New System.Windows.Forms.CheckBox
        Me.CheckBox68 = New System.Windows.Forms.CheckBox
        Me.CheckBox67 = New System.Windows.Forms.CheckBox
        Me.CheckBox66 = New System.Windows.Forms.CheckBox
        Me.CheckBox65 = New System.Windows.Forms.CheckBox
        Me.CheckBox64 = New System.Windows.Forms.CheckBox
        Me.CheckBox63 = New System.Windows.Forms.CheckBox
        Me.CheckBox62 = New System.Windows.Forms.CheckBox
        Me.CheckBox61 = New System.Windows.Forms.CheckBox
        Me.CheckBox60 = New System.Windows.Forms.CheckBox
        Me.CheckBox59 = New System.Windows.Forms.CheckBox
        Me.CheckBox58 = New System.Windows.Forms.CheckBox
        Me.CheckBox57 = New System.Windows.Forms.CheckBox
        Me.CheckBox56 = New System.Windows.Forms.CheckBox
        Me.CheckBox55 = New System.Windows.Forms.CheckBox
        Me.CheckBox54 = New System.Windows.Forms.CheckBox
        Me.CheckBox53 = New System.Windows.Forms.CheckBox
        Me.CheckBox52 = New System.Windows.Forms.CheckBox
        Me.CheckBox51 = New System.Windows.Forms.CheckBox
        Me.CheckBox50 = New System.Windows.Forms.CheckBox
        Me.CheckBox49 = New System.Windows.Forms.CheckBox
        Me.CheckBox48 = New System.Windows.Forms.CheckBox
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.CheckBox91 = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Panel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Panel1
        Me.Panel1.Controls.Add(Me.CheckBox90)
        Me.Panel1.Controls.Add(Me.CheckBox89)
        Me.Panel1.Controls.Add(Me.CheckBox88)
        Me.Panel1.Controls.Add(Me.CheckBox87)
        Me.Panel1.Controls.Add(Me.CheckBox86)
        Me.Panel1.Controls.Add(Me.CheckBox85)
        Me.Panel1.Controls.Add(Me.CheckBox84)
        Me.Panel1.Controls.Add(Me.CheckBox83)
        Me.Panel1.Controls.Add(Me.CheckBox82)
        Me.Panel1.Controls.Add(Me.CheckBox81)
        Me.Panel1.Controls.Add(Me.CheckBox80)
        Me.Panel1.Controls.Add(Me.CheckBox79)
        Me.Panel1.Controls.Add(Me.CheckBox78)
        Me.Panel1.Controls.Add(Me.CheckBox77)
        Me.Panel1.Controls.Add(Me.CheckBox76)
        Me.Panel1.Controls.Add(Me.CheckBox75)
        Me.Panel1.Controls.Add(Me.CheckBox74)
        Me.Panel1.Controls.Add(Me.CheckBox73)
        Me.Panel1.Controls.Add(Me.CheckBox72)
        Me.Panel1.Controls.Add(Me.CheckBox71)
        Me.Panel1.Controls.Add(Me.CheckBox70)
        Me.Panel1.Controls.Add(Me.CheckBox69)
        Me.Panel1.Controls.Add(Me.CheckBox68)
        Me.Panel1.Controls.Add(Me.CheckBox67)
        Me.Panel1.Controls.Add(Me.CheckBox66)
        Me.Panel1.Controls.Add(Me.CheckBox65)
        Me.Panel1.Controls.Add(Me.CheckBox64)
        Me.Panel1.Controls.Add(Me.CheckBox63)
        Me.Panel1.Controls.Add(Me.CheckBox62)
        Me.Panel1.Controls.Add(Me.CheckBox61)
        Me.Panel1.Controls.Add(Me.CheckBox60)
        Me.Panel1.Controls.Add(Me.CheckBox59)
        Me.Panel1.Controls.Add(Me.CheckBox58)
        Me.Panel1.Controls.Add(Me.CheckBox57)
        Me.Panel1.Controls.Add(Me.CheckBox56)
        Me.Panel1.Controls.Add(Me.CheckBox55)
        Me.Panel1.Controls.Add(Me.CheckBox54)
        Me.Panel1.Controls.Add(Me.CheckBox53)
        Me.Panel1.Controls.Add(Me.CheckBox52)
        Me.Panel1.Controls.Add(Me.CheckBox51)
        Me.Panel1.Controls.Add(Me.CheckBox50)
        Me.Panel1.Controls.Add(Me.CheckBox49)
        Me.Panel1.Controls.Add(Me.CheckBox48)
        Me.Panel1.Controls.Add(Me.CheckBox47)
        Me.Panel1.Controls.Add(Me.CheckBox46)
        Me.Panel1.Controls.Add(Me.CheckBox45)
        Me.Panel1.Controls.Add(Me.CheckBox44)
        Me.Panel1.Controls.Add(Me.CheckBox43)
        Me.Panel1.Controls.Add(Me.CheckBox42)
        Me.Panel1.Controls.Add(Me.CheckBox41)
        Me.Panel1.Controls.Add(Me.CheckBox40)
        Me.Panel1.Controls.Add(Me.CheckBox39)
        Me.Panel1.Controls.Add(Me.CheckBox38)
        Me.Panel1.Controls.Add(Me.CheckBox37)
        Me.Panel1.Controls.Add(Me.CheckBox36)
        Me.Panel1.Controls.Add(Me.CheckBox35)
        Me.Panel1.Controls.Add(Me.CheckBox34)
        Me.Panel1.Controls.Add(Me.CheckBox33)
        Me.Panel1.Controls.Add(Me.CheckBox32)
        Me.Panel1.Controls.Add(Me.CheckBox31)
        Me.Panel1.Controls.Add(Me.CheckBox30)
        Me.Panel1.Controls.Add(Me.CheckBox29)
        Me.Panel1.Controls.Add(Me.CheckBox28)
        Me.Panel1.Controls.Add(Me.CheckBox27)
        Me.Panel1.Controls.Add(Me.CheckBox26)
        Me.Panel1.Controls.Add(Me.CheckBox25)
        Me.Panel1.Controls.Add(Me.CheckBox24)
        Me.Panel1.Controls.Add(Me.CheckBox23)
        Me.Panel1.Controls.Add(Me.CheckBox22)
        Me.Panel1.Controls.Add(Me.CheckBox21)
        Me.Panel1.Controls.Add(Me.CheckBox20)
        Me.Panel1.Controls.Add(Me.CheckBox19)
        Me.Panel1.Controls.Add(Me.CheckBox18)
        Me.Panel1.Controls.Add(Me.CheckBox17)
        Me.Panel1.Controls.Add(Me.CheckBox16)
        Me.Panel1.Controls.Add(Me.CheckBox15)
        Me.Panel1.Controls.Add(Me.CheckBox14)
        Me.Panel1.Controls.Add(Me.CheckBox13)
        Me.Panel1.Controls.Add(Me.CheckBox12)
        Me.Panel1.Controls.Add(Me.CheckBox11)
        Me.Panel1.Controls.Add(Me.CheckBox10)
        Me.Panel1.Controls.Add(Me.CheckBox9)
        Me.Panel1.Controls.Add(Me.CheckBox8)
        Me.Panel1.Controls.Add(Me.CheckBox7)
        Me.Panel1.Controls.Add(Me.CheckBox6)
        Me.Panel1.Controls.Add(Me.CheckBox5)
        Me.Panel1.Controls.Add(Me.CheckBox4)
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Font = New System.Drawing.Font("Monospac821 BT", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(14, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(413, 285)
        Me.Panel1.TabIndex = 47
        'CheckBox90
        Me.CheckBox90.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox90.Location = New System.Drawing.Point(371, 253)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox90.TabIndex = 89
        Me.CheckBox90.Text = "90"
        Me.CheckBox90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox90.UseVisualStyleBackColor = True
        'CheckBox89
        Me.CheckBox89.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox89.Location = New System.Drawing.Point(330, 253)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox89.TabIndex = 88
        Me.CheckBox89.Text = "89"
        Me.CheckBox89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox89.UseVisualStyleBackColor = True
        'CheckBox88
        Me.CheckBox88.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox88.Location = New System.Drawing.Point(289, 253)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox88.TabIndex = 87
        Me.CheckBox88.Text = "88"
        Me.CheckBox88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox88.UseVisualStyleBackColor = True
        'CheckBox87
        Me.CheckBox87.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox87.Location = New System.Drawing.Point(248, 253)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox87.TabIndex = 86
        Me.CheckBox87.Text = "87"
        Me.CheckBox87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox87.UseVisualStyleBackColor = True
        'CheckBox86
        Me.CheckBox86.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox86.Location = New System.Drawing.Point(208, 253)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox86.TabIndex = 85
        Me.CheckBox86.Text = "86"
        Me.CheckBox86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox86.UseVisualStyleBackColor = True
        'CheckBox85
        Me.CheckBox85.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox85.Location = New System.Drawing.Point(167, 253)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox85.TabIndex = 84
        Me.CheckBox85.Text = "85"
        Me.CheckBox85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox85.UseVisualStyleBackColor = True
        'CheckBox84
        Me.CheckBox84.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox84.Location = New System.Drawing.Point(126, 253)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox84.TabIndex = 83
        Me.CheckBox84.Text = "84"
        Me.CheckBox84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox84.UseVisualStyleBackColor = True
        'CheckBox83
        Me.CheckBox83.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox83.Location = New System.Drawing.Point(85, 253)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox83.TabIndex = 82
        Me.CheckBox83.Text = "83"
        Me.CheckBox83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox83.UseVisualStyleBackColor = True
        'CheckBox82
        Me.CheckBox82.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox82.Location = New System.Drawing.Point(44, 253)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox82.TabIndex = 81
        Me.CheckBox82.Text = "82"
        Me.CheckBox82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox82.UseVisualStyleBackColor = True
        'CheckBox81
        Me.CheckBox81.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox81.Location = New System.Drawing.Point(3, 253)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox81.TabIndex = 80
        Me.CheckBox81.Text = "81"
        Me.CheckBox81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox81.UseVisualStyleBackColor = True
        'CheckBox80
        Me.CheckBox80.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox80.Location = New System.Drawing.Point(371, 222)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox80.TabIndex = 79
        Me.CheckBox80.Text = "80"
        Me.CheckBox80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox80.UseVisualStyleBackColor = True
        'CheckBox79
        Me.CheckBox79.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox79.Location = New System.Drawing.Point(330, 222)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox79.TabIndex = 78
        Me.CheckBox79.Text = "79"
        Me.CheckBox79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox79.UseVisualStyleBackColor = True
        'CheckBox78
        Me.CheckBox78.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox78.Location = New System.Drawing.Point(289, 222)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox78.TabIndex = 77
        Me.CheckBox78.Text = "78"
        Me.CheckBox78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox78.UseVisualStyleBackColor = True
        'CheckBox77
        Me.CheckBox77.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox77.Location = New System.Drawing.Point(248, 222)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox77.TabIndex = 76
        Me.CheckBox77.Text = "77"
        Me.CheckBox77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox77.UseVisualStyleBackColor = True
        'CheckBox76
        Me.CheckBox76.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox76.Location = New System.Drawing.Point(208, 222)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox76.TabIndex = 75
        Me.CheckBox76.Text = "76"
        Me.CheckBox76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox76.UseVisualStyleBackColor = True
        'CheckBox75
        Me.CheckBox75.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox75.Location = New System.Drawing.Point(167, 222)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox75.TabIndex = 74
        Me.CheckBox75.Text = "75"
        Me.CheckBox75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox75.UseVisualStyleBackColor = True
        'CheckBox74
        Me.CheckBox74.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox74.Location = New System.Drawing.Point(126, 222)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox74.TabIndex = 73
        Me.CheckBox74.Text = "74"
        Me.CheckBox74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox74.UseVisualStyleBackColor = True
        'CheckBox73
        Me.CheckBox73.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox73.Location = New System.Drawing.Point(85, 222)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox73.TabIndex = 72
        Me.CheckBox73.Text = "73"
        Me.CheckBox73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox73.UseVisualStyleBackColor = True
        'CheckBox72
        Me.CheckBox72.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox72.Location = New System.Drawing.Point(44, 222)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox72.TabIndex = 71
        Me.CheckBox72.Text = "72"
        Me.CheckBox72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox72.UseVisualStyleBackColor = True
        'CheckBox71
        Me.CheckBox71.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox71.Location = New System.Drawing.Point(3, 222)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox71.TabIndex = 70
        Me.CheckBox71.Text = "71"
        Me.CheckBox71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox71.UseVisualStyleBackColor = True
        'CheckBox70
        Me.CheckBox70.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox70.Location = New System.Drawing.Point(371, 191)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox70.TabIndex = 69
        Me.CheckBox70.Text = "70"
        Me.CheckBox70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox70.UseVisualStyleBackColor = True
        'CheckBox69
        Me.CheckBox69.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox69.Location = New System.Drawing.Point(330, 191)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox69.TabIndex = 68
        Me.CheckBox69.Text = "69"
        Me.CheckBox69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox69.UseVisualStyleBackColor = True
        'CheckBox68
        Me.CheckBox68.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox68.Location = New System.Drawing.Point(289, 191)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox68.TabIndex = 67
        Me.CheckBox68.Text = "68"
        Me.CheckBox68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox68.UseVisualStyleBackColor = True
        'CheckBox67
        Me.CheckBox67.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox67.Location = New System.Drawing.Point(248, 191)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox67.TabIndex = 66
        Me.CheckBox67.Text = "67"
        Me.CheckBox67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox67.UseVisualStyleBackColor = True
        'CheckBox66
        Me.CheckBox66.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox66.Location = New System.Drawing.Point(208, 191)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox66.TabIndex = 65
        Me.CheckBox66.Text = "66"
        Me.CheckBox66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox66.UseVisualStyleBackColor = True
        'CheckBox65
        Me.CheckBox65.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox65.Location = New System.Drawing.Point(167, 191)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox65.TabIndex = 64
        Me.CheckBox65.Text = "65"
        Me.CheckBox65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox65.UseVisualStyleBackColor = True
        'CheckBox64
        Me.CheckBox64.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox64.Location = New System.Drawing.Point(126, 191)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox64.TabIndex = 63
        Me.CheckBox64.Text = "64"
        Me.CheckBox64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox64.UseVisualStyleBackColor = True
        'CheckBox63
        Me.CheckBox63.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox63.Location = New System.Drawing.Point(85, 191)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox63.TabIndex = 62
        Me.CheckBox63.Text = "63"
        Me.CheckBox63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox63.UseVisualStyleBackColor = True
        'CheckBox62
        Me.CheckBox62.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox62.Location = New System.Drawing.Point(44, 191)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox62.TabIndex = 61
        Me.CheckBox62.Text = "62"
        Me.CheckBox62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox62.UseVisualStyleBackColor = True
        'CheckBox61
        Me.CheckBox61.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox61.Location = New System.Drawing.Point(3, 191)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox61.TabIndex = 60
        Me.CheckBox61.Text = "61"
        Me.CheckBox61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox61.UseVisualStyleBackColor = True
        'CheckBox60
        Me.CheckBox60.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox60.Location = New System.Drawing.Point(371, 159)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox60.TabIndex = 59
        Me.CheckBox60.Text = "60"
        Me.CheckBox60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox60.UseVisualStyleBackColor = True
        'CheckBox59
        Me.CheckBox59.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox59.Location = New System.Drawing.Point(330, 159)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox59.TabIndex = 58
        Me.CheckBox59.Text = "59"
        Me.CheckBox59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox59.UseVisualStyleBackColor = True
        'CheckBox58
        Me.CheckBox58.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox58.Location = New System.Drawing.Point(289, 159)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox58.TabIndex = 57
        Me.CheckBox58.Text = "58"
        Me.CheckBox58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox58.UseVisualStyleBackColor = True
        'CheckBox57
        Me.CheckBox57.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox57.Location = New System.Drawing.Point(248, 159)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox57.TabIndex = 56
        Me.CheckBox57.Text = "57"
        Me.CheckBox57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox57.UseVisualStyleBackColor = True
        'CheckBox56
        Me.CheckBox56.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox56.Location = New System.Drawing.Point(208, 159)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox56.TabIndex = 55
        Me.CheckBox56.Text = "56"
        Me.CheckBox56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox56.UseVisualStyleBackColor = True
        'CheckBox55
        Me.CheckBox55.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox55.Location = New System.Drawing.Point(167, 159)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox55.TabIndex = 54
        Me.CheckBox55.Text = "55"
        Me.CheckBox55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox55.UseVisualStyleBackColor = True
        'CheckBox54
        Me.CheckBox54.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox54.Location = New System.Drawing.Point(126, 159)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox54.TabIndex = 53
        Me.CheckBox54.Text = "54"
        Me.CheckBox54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox54.UseVisualStyleBackColor = True
        'CheckBox53
        Me.CheckBox53.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox53.Location = New System.Drawing.Point(85, 159)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox53.TabIndex = 52
        Me.CheckBox53.Text = "53"
        Me.CheckBox53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox53.UseVisualStyleBackColor = True
        'CheckBox52
        Me.CheckBox52.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox52.Location = New System.Drawing.Point(44, 159)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox52.TabIndex = 51
        Me.CheckBox52.Text = "52"
        Me.CheckBox52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox52.UseVisualStyleBackColor = True
        'CheckBox51
        Me.CheckBox51.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox51.Location = New System.Drawing.Point(3, 159)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox51.TabIndex = 50
        Me.CheckBox51.Text = "51"
        Me.CheckBox51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox51.UseVisualStyleBackColor = True
        'CheckBox50
        Me.CheckBox50.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox50.Location = New System.Drawing.Point(371, 128)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox50.TabIndex = 49
        Me.CheckBox50.Text = "50"
        Me.CheckBox50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox50.UseVisualStyleBackColor = True
        'CheckBox49
        Me.CheckBox49.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox49.Location = New System.Drawing.Point(330, 128)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox49.TabIndex = 48
        Me.CheckBox49.Text = "49"
        Me.CheckBox49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox49.UseVisualStyleBackColor = True
        'CheckBox48
        Me.CheckBox48.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox48.Location = New System.Drawing.Point(289, 128)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox48.TabIndex = 47
        Me.CheckBox48.Text = "48"
        Me.CheckBox48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox48.UseVisualStyleBackColor = True
        'CheckBox47
        Me.CheckBox47.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox47.Location = New System.Drawing.Point(248, 128)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox47.TabIndex = 46
        Me.CheckBox47.Text = "47"
        Me.CheckBox47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox47.UseVisualStyleBackColor = True
        'CheckBox46
        Me.CheckBox46.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox46.Location = New System.Drawing.Point(208, 128)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox46.TabIndex = 45
        Me.CheckBox46.Text = "46"
        Me.CheckBox46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox46.UseVisualStyleBackColor = True
        'CheckBox45
        Me.CheckBox45.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox45.Location = New System.Drawing.Point(167, 128)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox45.TabIndex = 44
        Me.CheckBox45.Text = "45"
        Me.CheckBox45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox45.UseVisualStyleBackColor = True
        'CheckBox44
        Me.CheckBox44.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox44.Location = New System.Drawing.Point(126, 128)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox44.TabIndex = 43
        Me.CheckBox44.Text = "44"
        Me.CheckBox44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox44.UseVisualStyleBackColor = True
        'CheckBox43
        Me.CheckBox43.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox43.Location = New System.Drawing.Point(85, 128)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox43.TabIndex = 42
        Me.CheckBox43.Text = "43"
        Me.CheckBox43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox43.UseVisualStyleBackColor = True
        'CheckBox42
        Me.CheckBox42.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox42.Location = New System.Drawing.Point(44, 128)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox42.TabIndex = 41
        Me.CheckBox42.Text = "42"
        Me.CheckBox42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox42.UseVisualStyleBackColor = True
        'CheckBox41
        Me.CheckBox41.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox41.Location = New System.Drawing.Point(3, 128)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox41.TabIndex = 40
        Me.CheckBox41.Text = "41"
        Me.CheckBox41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox41.UseVisualStyleBackColor = True
        'CheckBox40
        Me.CheckBox40.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox40.Location = New System.Drawing.Point(371, 97)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox40.TabIndex = 39
        Me.CheckBox40.Text = "40"
        Me.CheckBox40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox40.UseVisualStyleBackColor = True
        'CheckBox39
        Me.CheckBox39.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox39.Location = New System.Drawing.Point(330, 97)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox39.TabIndex = 38
        Me.CheckBox39.Text = "39"
        Me.CheckBox39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox39.UseVisualStyleBackColor = True
        'CheckBox38
        Me.CheckBox38.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox38.Location = New System.Drawing.Point(289, 97)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox38.TabIndex = 37
        Me.CheckBox38.Text = "38"
        Me.CheckBox38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox38.UseVisualStyleBackColor = True
        'CheckBox37
        Me.CheckBox37.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox37.Location = New System.Drawing.Point(248, 97)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox37.TabIndex = 36
        Me.CheckBox37.Text = "37"
        Me.CheckBox37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox37.UseVisualStyleBackColor = True
        'CheckBox36
        Me.CheckBox36.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox36.Location = New System.Drawing.Point(208, 97)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox36.TabIndex = 35
        Me.CheckBox36.Text = "36"
        Me.CheckBox36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox36.UseVisualStyleBackColor = True
        'CheckBox35
        Me.CheckBox35.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox35.Location = New System.Drawing.Point(167, 97)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox35.TabIndex = 34
        Me.CheckBox35.Text = "35"
        Me.CheckBox35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox35.UseVisualStyleBackColor = True
        'CheckBox34
        Me.CheckBox34.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox34.Location = New System.Drawing.Point(126, 97)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox34.TabIndex = 33
        Me.CheckBox34.Text = "34"
        Me.CheckBox34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox34.UseVisualStyleBackColor = True
        'CheckBox33
        Me.CheckBox33.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox33.Location = New System.Drawing.Point(85, 97)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox33.TabIndex = 32
        Me.CheckBox33.Text = "33"
        Me.CheckBox33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox33.UseVisualStyleBackColor = True
        'CheckBox32
        Me.CheckBox32.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox32.Location = New System.Drawing.Point(44, 97)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox32.TabIndex = 31
        Me.CheckBox32.Text = "32"
        Me.CheckBox32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox32.UseVisualStyleBackColor = True
        'CheckBox31
        Me.CheckBox31.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox31.Location = New System.Drawing.Point(3, 97)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox31.TabIndex = 30
        Me.CheckBox31.Text = "31"
        Me.CheckBox31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox31.UseVisualStyleBackColor = True
        'CheckBox30
        Me.CheckBox30.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox30.Location = New System.Drawing.Point(371, 66)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox30.TabIndex = 29
        Me.CheckBox30.Text = "30"
        Me.CheckBox30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox30.UseVisualStyleBackColor = True
        'CheckBox29
        Me.CheckBox29.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox29.Location = New System.Drawing.Point(330, 66)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox29.TabIndex = 28
        Me.CheckBox29.Text = "29"
        Me.CheckBox29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox29.UseVisualStyleBackColor = True
        'CheckBox28
        Me.CheckBox28.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox28.Location = New System.Drawing.Point(289, 66)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox28.TabIndex = 27
        Me.CheckBox28.Text = "28"
        Me.CheckBox28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox28.UseVisualStyleBackColor = True
        'CheckBox27
        Me.CheckBox27.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox27.Location = New System.Drawing.Point(248, 66)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox27.TabIndex = 26
        Me.CheckBox27.Text = "27"
        Me.CheckBox27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox27.UseVisualStyleBackColor = True
        'CheckBox26
        Me.CheckBox26.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox26.Location = New System.Drawing.Point(208, 66)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox26.TabIndex = 25
        Me.CheckBox26.Text = "26"
        Me.CheckBox26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox26.UseVisualStyleBackColor = True
        'CheckBox25
        Me.CheckBox25.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox25.Location = New System.Drawing.Point(167, 66)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox25.TabIndex = 24
        Me.CheckBox25.Text = "25"
        Me.CheckBox25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox25.UseVisualStyleBackColor = True
        'CheckBox24
        Me.CheckBox24.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox24.Location = New System.Drawing.Point(126, 66)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox24.TabIndex = 23
        Me.CheckBox24.Text = "24"
        Me.CheckBox24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox24.UseVisualStyleBackColor = True
        'CheckBox23
        Me.CheckBox23.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox23.Location = New System.Drawing.Point(85, 66)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox23.TabIndex = 22
        Me.CheckBox23.Text = "23"
        Me.CheckBox23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox23.UseVisualStyleBackColor = True
        'CheckBox22
        Me.CheckBox22.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox22.Location = New System.Drawing.Point(44, 66)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox22.TabIndex = 21
        Me.CheckBox22.Text = "22"
        Me.CheckBox22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox22.UseVisualStyleBackColor = True
        'CheckBox21
        Me.CheckBox21.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox21.Location = New System.Drawing.Point(3, 66)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox21.TabIndex = 20
        Me.CheckBox21.Text = "21"
        Me.CheckBox21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox21.UseVisualStyleBackColor = True
        'CheckBox20
        Me.CheckBox20.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox20.Location = New System.Drawing.Point(371, 34)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox20.TabIndex = 19
        Me.CheckBox20.Text = "20"
        Me.CheckBox20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox20.UseVisualStyleBackColor = True
        'CheckBox19
        Me.CheckBox19.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox19.Location = New System.Drawing.Point(330, 34)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox19.TabIndex = 18
        Me.CheckBox19.Text = "19"
        Me.CheckBox19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox19.UseVisualStyleBackColor = True
        'CheckBox18
        Me.CheckBox18.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox18.Location = New System.Drawing.Point(289, 34)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox18.TabIndex = 17
        Me.CheckBox18.Text = "18"
        Me.CheckBox18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox18.UseVisualStyleBackColor = True
        'CheckBox17
        Me.CheckBox17.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox17.Location = New System.Drawing.Point(248, 34)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox17.TabIndex = 16
        Me.CheckBox17.Text = "17"
        Me.CheckBox17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox17.UseVisualStyleBackColor = True
        'CheckBox16
        Me.CheckBox16.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox16.Location = New System.Drawing.Point(208, 34)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox16.TabIndex = 15
        Me.CheckBox16.Text = "16"
        Me.CheckBox16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox16.UseVisualStyleBackColor = True
        'CheckBox15
        Me.CheckBox15.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox15.Location = New System.Drawing.Point(167, 34)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox15.TabIndex = 14
        Me.CheckBox15.Text = "15"
        Me.CheckBox15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox15.UseVisualStyleBackColor = True
        'CheckBox14
        Me.CheckBox14.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox14.Location = New System.Drawing.Point(126, 34)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox14.TabIndex = 13
        Me.CheckBox14.Text = "14"
        Me.CheckBox14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox14.UseVisualStyleBackColor = True
        'CheckBox13
        Me.CheckBox13.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox13.Location = New System.Drawing.Point(85, 34)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox13.TabIndex = 12
        Me.CheckBox13.Text = "13"
        Me.CheckBox13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox13.UseVisualStyleBackColor = True
        'CheckBox12
        Me.CheckBox12.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox12.Location = New System.Drawing.Point(44, 34)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox12.TabIndex = 11
        Me.CheckBox12.Text = "12"
        Me.CheckBox12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox12.UseVisualStyleBackColor = True
        'CheckBox11
        Me.CheckBox11.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.Location = New System.Drawing.Point(3, 34)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox11.TabIndex = 10
        Me.CheckBox11.Text = "11"
        Me.CheckBox11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox11.UseVisualStyleBackColor = True
        'CheckBox10
        Me.CheckBox10.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.Location = New System.Drawing.Point(371, 3)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox10.TabIndex = 9
        Me.CheckBox10.Text = "10"
        Me.CheckBox10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox10.UseVisualStyleBackColor = True
        'CheckBox9
        Me.CheckBox9.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(330, 3)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox9.TabIndex = 8
        Me.CheckBox9.Text = "09"
        Me.CheckBox9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox9.UseVisualStyleBackColor = True
        'CheckBox8
        Me.CheckBox8.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(289, 3)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox8.TabIndex = 7
        Me.CheckBox8.Text = "08"
        Me.CheckBox8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox8.UseVisualStyleBackColor = True
        'CheckBox7
        Me.CheckBox7.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.Location = New System.Drawing.Point(248, 3)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox7.TabIndex = 6
        Me.CheckBox7.Text = "07"
        Me.CheckBox7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox7.UseVisualStyleBackColor = True
        'CheckBox6
        Me.CheckBox6.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(208, 3)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox6.TabIndex = 5
        Me.CheckBox6.Text = "06"
        Me.CheckBox6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox6.UseVisualStyleBackColor = True
        'CheckBox5
        Me.CheckBox5.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(167, 3)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = "05"
        Me.CheckBox5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox5.UseVisualStyleBackColor = True
        'CheckBox4
        Me.CheckBox4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(126, 3)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "04"
        Me.CheckBox4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox4.UseVisualStyleBackColor = True
        'CheckBox3
        Me.CheckBox3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(85, 3)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "03"
        Me.CheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox3.UseVisualStyleBackColor = True
        'CheckBox2
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(44, 3)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "02"
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.UseVisualStyleBackColor = True
        'CheckBox1
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(3, 3)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(31, 24)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "01"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = True
        'StatusStrip1
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 308)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(580, 22)
        Me.StatusStrip1.TabIndex = 48
        Me.StatusStrip1.Text = "StatusStrip1"
        'ToolStripStatusLabel1
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(108, 17)
        Me.ToolStripStatusLabel1.Text = "Numeri selezionati:"
        'ToolStripStatusLabel2
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(16, 17)
        Me.ToolStripStatusLabel2.Text = "..."
        'Button1
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(436, 234)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 56)
        Me.Button1.TabIndex = 49
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        'Button2
        Me.Button2.Location = New System.Drawing.Point(436, 204)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 24)
        Me.Button2.TabIndex = 50
        Me.Button2.Text = "Reset"
        Me.Button2.UseVisualStyleBackColor = True
        'Button3
        Me.Button3.Location = New System.Drawing.Point(436, 73)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(128, 55)
        Me.Button3.TabIndex = 51
        Me.Button3.Text = "Genera Numeri Random"
        Me.Button3.UseVisualStyleBackColor = True
        'CheckBox91
        Me.CheckBox91.Checked = True
        Me.CheckBox91.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox91.Location = New System.Drawing.Point(614, 284)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(82, 21)
        Me.CheckBox91.TabIndex = 52
        Me.CheckBox91.Text = "Limita numeri  a 10 elementi"
        Me.CheckBox91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox91.UseVisualStyleBackColor = True
        Me.CheckBox91.Visible = False
        'TextBox1
        Me.TextBox1.Font = New System.Drawing.Font("Consolas", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(614, 16)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(78, 262)
        Me.TextBox1.TabIndex = 53
        'Button4
        Me.Button4.Location = New System.Drawing.Point(436, 172)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(128, 24)
        Me.Button4.TabIndex = 54
        Me.Button4.Text = "Seleziona tutti"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        'NumericUpDown1
        Me.NumericUpDown1.Location = New System.Drawing.Point(436, 47)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(128, 20)
        Me.NumericUpDown1.TabIndex = 55
        Me.NumericUpDown1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        'Label1
        Me.Label1.Location = New System.Drawing.Point(433, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 32)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Quanti numeri random si desidera generare?"
        'ComboBox1
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"BARI", "CAGLIARI", "FIRENZE", "GENOVA", "MILANO", "NAPOLI", "PALERMO", "ROMA", "TORINO", "VENEZIA", "NAZIONALE"})
        Me.ComboBox1.Location = New System.Drawing.Point(436, 134)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(128, 21)
        Me.ComboBox1.TabIndex = 57
        Me.ComboBox1.Visible = False
        'Form2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 330)
        Me.ControlBox = False
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CheckBox91)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "Tabellone input 90 numeri"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox90 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox89 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox88 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox87 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox86 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox85 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox84 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox83 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox82 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox81 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox80 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox79 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox78 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox77 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox76 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox75 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox74 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox73 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox72 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox71 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox70 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox69 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox68 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox67 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox91 As System.Windows.Forms.CheckBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
