Partial Class Createnew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Createnew))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.t1 = New System.Windows.Forms.TextBox
        Me.t1a = New System.Windows.Forms.TextBox
        Me.t1b = New System.Windows.Forms.TextBox
        Me.t1c = New System.Windows.Forms.TextBox
        Me.t1d = New System.Windows.Forms.TextBox
        Me.c1 = New System.Windows.Forms.ComboBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.p10 = New System.Windows.Forms.Panel
        Me.Label75 = New System.Windows.Forms.Label
        Me.t10 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.t10a = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.t10b = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.t10c = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.t10d = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.c10 = New System.Windows.Forms.ComboBox
        Me.p9 = New System.Windows.Forms.Panel
        Me.Label47 = New System.Windows.Forms.Label
        Me.t9 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.t9a = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.t9b = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.t9c = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.t9d = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.c9 = New System.Windows.Forms.ComboBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.p8 = New System.Windows.Forms.Panel
        Me.Label54 = New System.Windows.Forms.Label
        Me.t8 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.t8a = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.t8b = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.t8c = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.t8d = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.c8 = New System.Windows.Forms.ComboBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.p7 = New System.Windows.Forms.Panel
        Me.Label56 = New System.Windows.Forms.Label
        Me.t7 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.t7a = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.t7b = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.t7c = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.t7d = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.c7 = New System.Windows.Forms.ComboBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.p6 = New System.Windows.Forms.Panel
        Me.Label66 = New System.Windows.Forms.Label
        Me.t6 = New System.Windows.Forms.TextBox
        Me.t6a = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.t6b = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.t6c = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.t6d = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.c6 = New System.Windows.Forms.ComboBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.p5 = New System.Windows.Forms.Panel
        Me.Label40 = New System.Windows.Forms.Label
        Me.t5 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.t5a = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.t5b = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.t5c = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.t5d = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.c5 = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.p4 = New System.Windows.Forms.Panel
        Me.Label33 = New System.Windows.Forms.Label
        Me.t4 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.t4a = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.t4b = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.t4c = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.t4d = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.c4 = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.p3 = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.t3 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.t3a = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.t3b = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.t3c = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.t3d = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.c3 = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.p2 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.t2 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.t2a = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.t2b = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.t2c = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.t2d = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.c2 = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.p1 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2.SuspendLayout()
        Me.p10.SuspendLayout()
        Me.p9.SuspendLayout()
        Me.p8.SuspendLayout()
        Me.p7.SuspendLayout()
        Me.p6.SuspendLayout()
        Me.p5.SuspendLayout()
        Me.p4.SuspendLayout()
        Me.p3.SuspendLayout()
        Me.p2.SuspendLayout()
        Me.p1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(34, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Quiz Name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "No. of Questions:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Quiz Description:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(29, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Question Text:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(50, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Answer A:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(50, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Answer B:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(50, 97)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Answer C:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(49, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Answer D:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(23, 150)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Correct Answer:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(96, 39)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(213, 20)
        Me.TextBox1.TabIndex = 13
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBox1.Location = New System.Drawing.Point(96, 65)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(213, 21)
        Me.ComboBox1.TabIndex = 14
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(96, 92)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(213, 67)
        Me.TextBox2.TabIndex = 15
        '
        't1
        '
        Me.t1.Location = New System.Drawing.Point(108, 24)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(156, 20)
        Me.t1.TabIndex = 16
        '
        't1a
        '
        Me.t1a.Location = New System.Drawing.Point(108, 50)
        Me.t1a.Name = "t1a"
        Me.t1a.Size = New System.Drawing.Size(156, 20)
        Me.t1a.TabIndex = 17
        '
        't1b
        '
        Me.t1b.Location = New System.Drawing.Point(108, 72)
        Me.t1b.Name = "t1b"
        Me.t1b.Size = New System.Drawing.Size(156, 20)
        Me.t1b.TabIndex = 18
        '
        't1c
        '
        Me.t1c.Location = New System.Drawing.Point(108, 94)
        Me.t1c.Name = "t1c"
        Me.t1c.Size = New System.Drawing.Size(156, 20)
        Me.t1c.TabIndex = 19
        '
        't1d
        '
        Me.t1d.Location = New System.Drawing.Point(108, 117)
        Me.t1d.Name = "t1d"
        Me.t1d.Size = New System.Drawing.Size(156, 20)
        Me.t1d.TabIndex = 20
        '
        'c1
        '
        Me.c1.FormattingEnabled = True
        Me.c1.Items.AddRange(New Object() {"a", "b", "c", "d"})
        Me.c1.Location = New System.Drawing.Point(108, 147)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(156, 21)
        Me.c1.TabIndex = 21
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.p10)
        Me.Panel2.Controls.Add(Me.p9)
        Me.Panel2.Controls.Add(Me.p8)
        Me.Panel2.Controls.Add(Me.p7)
        Me.Panel2.Controls.Add(Me.p6)
        Me.Panel2.Controls.Add(Me.p5)
        Me.Panel2.Controls.Add(Me.p4)
        Me.Panel2.Controls.Add(Me.p3)
        Me.Panel2.Controls.Add(Me.p2)
        Me.Panel2.Controls.Add(Me.p1)
        Me.Panel2.Location = New System.Drawing.Point(11, 165)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(298, 334)
        Me.Panel2.TabIndex = 22
        '
        'p10
        '
        Me.p10.Controls.Add(Me.Label75)
        Me.p10.Controls.Add(Me.t10)
        Me.p10.Controls.Add(Me.Label81)
        Me.p10.Controls.Add(Me.t10a)
        Me.p10.Controls.Add(Me.Label80)
        Me.p10.Controls.Add(Me.t10b)
        Me.p10.Controls.Add(Me.Label79)
        Me.p10.Controls.Add(Me.t10c)
        Me.p10.Controls.Add(Me.Label78)
        Me.p10.Controls.Add(Me.t10d)
        Me.p10.Controls.Add(Me.Label76)
        Me.p10.Controls.Add(Me.Label77)
        Me.p10.Controls.Add(Me.c10)
        Me.p10.Location = New System.Drawing.Point(1, 1596)
        Me.p10.Name = "p10"
        Me.p10.Size = New System.Drawing.Size(279, 173)
        Me.p10.TabIndex = 141
        Me.p10.Visible = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(3, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(75, 13)
        Me.Label75.TabIndex = 139
        Me.Label75.Text = "Question 10"
        '
        't10
        '
        Me.t10.Location = New System.Drawing.Point(108, 24)
        Me.t10.Name = "t10"
        Me.t10.Size = New System.Drawing.Size(156, 20)
        Me.t10.TabIndex = 6
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(23, 150)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(82, 13)
        Me.Label81.TabIndex = 132
        Me.Label81.Text = "Correct Answer:"
        '
        't10a
        '
        Me.t10a.Location = New System.Drawing.Point(108, 50)
        Me.t10a.Name = "t10a"
        Me.t10a.Size = New System.Drawing.Size(156, 20)
        Me.t10a.TabIndex = 9
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(49, 120)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(56, 13)
        Me.Label80.TabIndex = 131
        Me.Label80.Text = "Answer D:"
        '
        't10b
        '
        Me.t10b.Location = New System.Drawing.Point(108, 72)
        Me.t10b.Name = "t10b"
        Me.t10b.Size = New System.Drawing.Size(156, 20)
        Me.t10b.TabIndex = 70
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(50, 97)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(55, 13)
        Me.Label79.TabIndex = 130
        Me.Label79.Text = "Answer C:"
        '
        't10c
        '
        Me.t10c.Location = New System.Drawing.Point(108, 94)
        Me.t10c.Name = "t10c"
        Me.t10c.Size = New System.Drawing.Size(156, 20)
        Me.t10c.TabIndex = 71
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(50, 75)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(55, 13)
        Me.Label78.TabIndex = 129
        Me.Label78.Text = "Answer B:"
        '
        't10d
        '
        Me.t10d.Location = New System.Drawing.Point(108, 117)
        Me.t10d.Name = "t10d"
        Me.t10d.Size = New System.Drawing.Size(156, 20)
        Me.t10d.TabIndex = 72
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(29, 27)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(76, 13)
        Me.Label76.TabIndex = 127
        Me.Label76.Text = "Question Text:"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(50, 53)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(55, 13)
        Me.Label77.TabIndex = 128
        Me.Label77.Text = "Answer A:"
        '
        'c10
        '
        Me.c10.FormattingEnabled = True
        Me.c10.Items.AddRange(New Object() {"a", "b", "c", "d"})
        Me.c10.Location = New System.Drawing.Point(108, 147)
        Me.c10.Name = "c10"
        Me.c10.Size = New System.Drawing.Size(156, 21)
        Me.c10.TabIndex = 138
        '
        'p9
        '
        Me.p9.Controls.Add(Me.Label47)
        Me.p9.Controls.Add(Me.t9)
        Me.p9.Controls.Add(Me.Label53)
        Me.p9.Controls.Add(Me.t9a)
        Me.p9.Controls.Add(Me.Label52)
        Me.p9.Controls.Add(Me.t9b)
        Me.p9.Controls.Add(Me.Label51)
        Me.p9.Controls.Add(Me.t9c)
        Me.p9.Controls.Add(Me.Label50)
        Me.p9.Controls.Add(Me.t9d)
        Me.p9.Controls.Add(Me.Label49)
        Me.p9.Controls.Add(Me.c9)
        Me.p9.Controls.Add(Me.Label48)
        Me.p9.Location = New System.Drawing.Point(1, 1418)
        Me.p9.Name = "p9"
        Me.p9.Size = New System.Drawing.Size(279, 173)
        Me.p9.TabIndex = 141
        Me.p9.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(3, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(68, 13)
        Me.Label47.TabIndex = 126
        Me.Label47.Text = "Question 9"
        '
        't9
        '
        Me.t9.Location = New System.Drawing.Point(108, 24)
        Me.t9.Name = "t9"
        Me.t9.Size = New System.Drawing.Size(156, 20)
        Me.t9.TabIndex = 62
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(23, 150)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(82, 13)
        Me.Label53.TabIndex = 119
        Me.Label53.Text = "Correct Answer:"
        '
        't9a
        '
        Me.t9a.Location = New System.Drawing.Point(108, 50)
        Me.t9a.Name = "t9a"
        Me.t9a.Size = New System.Drawing.Size(156, 20)
        Me.t9a.TabIndex = 63
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(49, 120)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(56, 13)
        Me.Label52.TabIndex = 118
        Me.Label52.Text = "Answer D:"
        '
        't9b
        '
        Me.t9b.Location = New System.Drawing.Point(108, 72)
        Me.t9b.Name = "t9b"
        Me.t9b.Size = New System.Drawing.Size(156, 20)
        Me.t9b.TabIndex = 64
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(50, 97)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(55, 13)
        Me.Label51.TabIndex = 117
        Me.Label51.Text = "Answer C:"
        '
        't9c
        '
        Me.t9c.Location = New System.Drawing.Point(108, 94)
        Me.t9c.Name = "t9c"
        Me.t9c.Size = New System.Drawing.Size(156, 20)
        Me.t9c.TabIndex = 65
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(50, 75)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(55, 13)
        Me.Label50.TabIndex = 116
        Me.Label50.Text = "Answer B:"
        '
        't9d
        '
        Me.t9d.Location = New System.Drawing.Point(108, 117)
        Me.t9d.Name = "t9d"
        Me.t9d.Size = New System.Drawing.Size(156, 20)
        Me.t9d.TabIndex = 66
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(50, 53)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(55, 13)
        Me.Label49.TabIndex = 115
        Me.Label49.Text = "Answer A:"
        '
        'c9
        '
        Me.c9.FormattingEnabled = True
        Me.c9.Items.AddRange(New Object() {"a", "b", "c", "d"})
        Me.c9.Location = New System.Drawing.Point(108, 147)
        Me.c9.Name = "c9"
        Me.c9.Size = New System.Drawing.Size(156, 21)
        Me.c9.TabIndex = 125
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(29, 27)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(76, 13)
        Me.Label48.TabIndex = 114
        Me.Label48.Text = "Question Text:"
        '
        'p8
        '
        Me.p8.Controls.Add(Me.Label54)
        Me.p8.Controls.Add(Me.t8)
        Me.p8.Controls.Add(Me.Label71)
        Me.p8.Controls.Add(Me.t8a)
        Me.p8.Controls.Add(Me.Label68)
        Me.p8.Controls.Add(Me.t8b)
        Me.p8.Controls.Add(Me.Label65)
        Me.p8.Controls.Add(Me.t8c)
        Me.p8.Controls.Add(Me.Label62)
        Me.p8.Controls.Add(Me.t8d)
        Me.p8.Controls.Add(Me.Label59)
        Me.p8.Controls.Add(Me.c8)
        Me.p8.Controls.Add(Me.Label55)
        Me.p8.Location = New System.Drawing.Point(1, 1242)
        Me.p8.Name = "p8"
        Me.p8.Size = New System.Drawing.Size(279, 173)
        Me.p8.TabIndex = 141
        Me.p8.Visible = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(3, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(68, 13)
        Me.Label54.TabIndex = 113
        Me.Label54.Text = "Question 8"
        '
        't8
        '
        Me.t8.Location = New System.Drawing.Point(108, 24)
        Me.t8.Name = "t8"
        Me.t8.Size = New System.Drawing.Size(156, 20)
        Me.t8.TabIndex = 5
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(23, 150)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(82, 13)
        Me.Label71.TabIndex = 106
        Me.Label71.Text = "Correct Answer:"
        '
        't8a
        '
        Me.t8a.Location = New System.Drawing.Point(108, 50)
        Me.t8a.Name = "t8a"
        Me.t8a.Size = New System.Drawing.Size(156, 20)
        Me.t8a.TabIndex = 58
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(49, 120)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(56, 13)
        Me.Label68.TabIndex = 105
        Me.Label68.Text = "Answer D:"
        '
        't8b
        '
        Me.t8b.Location = New System.Drawing.Point(108, 72)
        Me.t8b.Name = "t8b"
        Me.t8b.Size = New System.Drawing.Size(156, 20)
        Me.t8b.TabIndex = 59
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(50, 97)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(55, 13)
        Me.Label65.TabIndex = 104
        Me.Label65.Text = "Answer C:"
        '
        't8c
        '
        Me.t8c.Location = New System.Drawing.Point(108, 94)
        Me.t8c.Name = "t8c"
        Me.t8c.Size = New System.Drawing.Size(156, 20)
        Me.t8c.TabIndex = 60
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(50, 75)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(55, 13)
        Me.Label62.TabIndex = 103
        Me.Label62.Text = "Answer B:"
        '
        't8d
        '
        Me.t8d.Location = New System.Drawing.Point(108, 117)
        Me.t8d.Name = "t8d"
        Me.t8d.Size = New System.Drawing.Size(156, 20)
        Me.t8d.TabIndex = 61
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(50, 53)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(55, 13)
        Me.Label59.TabIndex = 102
        Me.Label59.Text = "Answer A:"
        '
        'c8
        '
        Me.c8.FormattingEnabled = True
        Me.c8.Items.AddRange(New Object() {"a", "b", "c", "d"})
        Me.c8.Location = New System.Drawing.Point(108, 147)
        Me.c8.Name = "c8"
        Me.c8.Size = New System.Drawing.Size(156, 21)
        Me.c8.TabIndex = 112
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(29, 27)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(76, 13)
        Me.Label55.TabIndex = 101
        Me.Label55.Text = "Question Text:"
        '
        'p7
        '
        Me.p7.Controls.Add(Me.Label56)
        Me.p7.Controls.Add(Me.t7)
        Me.p7.Controls.Add(Me.Label64)
        Me.p7.Controls.Add(Me.t7a)
        Me.p7.Controls.Add(Me.Label63)
        Me.p7.Controls.Add(Me.t7b)
        Me.p7.Controls.Add(Me.Label61)
        Me.p7.Controls.Add(Me.t7c)
        Me.p7.Controls.Add(Me.Label60)
        Me.p7.Controls.Add(Me.t7d)
        Me.p7.Controls.Add(Me.Label58)
        Me.p7.Controls.Add(Me.c7)
        Me.p7.Controls.Add(Me.Label57)
        Me.p7.Location = New System.Drawing.Point(1, 1065)
        Me.p7.Name = "p7"
        Me.p7.Size = New System.Drawing.Size(279, 173)
        Me.p7.TabIndex = 141
        Me.p7.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(3, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(68, 13)
        Me.Label56.TabIndex = 100
        Me.Label56.Text = "Question 7"
        '
        't7
        '
        Me.t7.Location = New System.Drawing.Point(108, 24)
        Me.t7.Name = "t7"
        Me.t7.Size = New System.Drawing.Size(156, 20)
        Me.t7.TabIndex = 51
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(23, 150)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(82, 13)
        Me.Label64.TabIndex = 93
        Me.Label64.Text = "Correct Answer:"
        '
        't7a
        '
        Me.t7a.Location = New System.Drawing.Point(108, 50)
        Me.t7a.Name = "t7a"
        Me.t7a.Size = New System.Drawing.Size(156, 20)
        Me.t7a.TabIndex = 52
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(49, 120)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(56, 13)
        Me.Label63.TabIndex = 92
        Me.Label63.Text = "Answer D:"
        '
        't7b
        '
        Me.t7b.Location = New System.Drawing.Point(108, 72)
        Me.t7b.Name = "t7b"
        Me.t7b.Size = New System.Drawing.Size(156, 20)
        Me.t7b.TabIndex = 53
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(50, 97)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(55, 13)
        Me.Label61.TabIndex = 91
        Me.Label61.Text = "Answer C:"
        '
        't7c
        '
        Me.t7c.Location = New System.Drawing.Point(108, 94)
        Me.t7c.Name = "t7c"
        Me.t7c.Size = New System.Drawing.Size(156, 20)
        Me.t7c.TabIndex = 54
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(50, 75)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(55, 13)
        Me.Label60.TabIndex = 90
        Me.Label60.Text = "Answer B:"
        '
        't7d
        '
        Me.t7d.Location = New System.Drawing.Point(108, 117)
        Me.t7d.Name = "t7d"
        Me.t7d.Size = New System.Drawing.Size(156, 20)
        Me.t7d.TabIndex = 55
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(50, 53)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(55, 13)
        Me.Label58.TabIndex = 89
        Me.Label58.Text = "Answer A:"
        '
        'c7
        '
        Me.c7.FormattingEnabled = True
        Me.c7.Items.AddRange(New Object() {"a", "b", "c", "d"})
        Me.c7.Location = New System.Drawing.Point(108, 147)
        Me.c7.Name = "c7"
        Me.c7.Size = New System.Drawing.Size(156, 21)
        Me.c7.TabIndex = 99
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(29, 27)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(76, 13)
        Me.Label57.TabIndex = 88
        Me.Label57.Text = "Question Text:"
        '
        'p6
        '
        Me.p6.Controls.Add(Me.Label66)
        Me.p6.Controls.Add(Me.t6)
        Me.p6.Controls.Add(Me.t6a)
        Me.p6.Controls.Add(Me.Label73)
        Me.p6.Controls.Add(Me.t6b)
        Me.p6.Controls.Add(Me.Label72)
        Me.p6.Controls.Add(Me.t6c)
        Me.p6.Controls.Add(Me.Label70)
        Me.p6.Controls.Add(Me.t6d)
        Me.p6.Controls.Add(Me.Label69)
        Me.p6.Controls.Add(Me.c6)
        Me.p6.Controls.Add(Me.Label67)
        Me.p6.Controls.Add(Me.Label74)
        Me.p6.Location = New System.Drawing.Point(1, 888)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(279, 173)
        Me.p6.TabIndex = 141
        Me.p6.Visible = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(3, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(68, 13)
        Me.Label66.TabIndex = 87
        Me.Label66.Text = "Question 6"
        '
        't6
        '
        Me.t6.Location = New System.Drawing.Point(108, 24)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(156, 20)
        Me.t6.TabIndex = 46
        '
        't6a
        '
        Me.t6a.Location = New System.Drawing.Point(108, 50)
        Me.t6a.Name = "t6a"
        Me.t6a.Size = New System.Drawing.Size(156, 20)
        Me.t6a.TabIndex = 47
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(49, 120)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(56, 13)
        Me.Label73.TabIndex = 79
        Me.Label73.Text = "Answer D:"
        '
        't6b
        '
        Me.t6b.Location = New System.Drawing.Point(108, 72)
        Me.t6b.Name = "t6b"
        Me.t6b.Size = New System.Drawing.Size(156, 20)
        Me.t6b.TabIndex = 48
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(50, 97)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(55, 13)
        Me.Label72.TabIndex = 78
        Me.Label72.Text = "Answer C:"
        '
        't6c
        '
        Me.t6c.Location = New System.Drawing.Point(108, 94)
        Me.t6c.Name = "t6c"
        Me.t6c.Size = New System.Drawing.Size(156, 20)
        Me.t6c.TabIndex = 49
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(50, 75)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(55, 13)
        Me.Label70.TabIndex = 77
        Me.Label70.Text = "Answer B:"
        '
        't6d
        '
        Me.t6d.Location = New System.Drawing.Point(108, 117)
        Me.t6d.Name = "t6d"
        Me.t6d.Size = New System.Drawing.Size(156, 20)
        Me.t6d.TabIndex = 50
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(50, 53)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(55, 13)
        Me.Label69.TabIndex = 76
        Me.Label69.Text = "Answer A:"
        '
        'c6
        '
        Me.c6.FormattingEnabled = True
        Me.c6.Items.AddRange(New Object() {"a", "b", "c", "d"})
        Me.c6.Location = New System.Drawing.Point(108, 147)
        Me.c6.Name = "c6"
        Me.c6.Size = New System.Drawing.Size(156, 21)
        Me.c6.TabIndex = 51
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(29, 27)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(76, 13)
        Me.Label67.TabIndex = 75
        Me.Label67.Text = "Question Text:"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(23, 150)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(82, 13)
        Me.Label74.TabIndex = 80
        Me.Label74.Text = "Correct Answer:"
        '
        'p5
        '
        Me.p5.Controls.Add(Me.Label40)
        Me.p5.Controls.Add(Me.t5)
        Me.p5.Controls.Add(Me.Label46)
        Me.p5.Controls.Add(Me.t5a)
        Me.p5.Controls.Add(Me.Label45)
        Me.p5.Controls.Add(Me.t5b)
        Me.p5.Controls.Add(Me.Label44)
        Me.p5.Controls.Add(Me.t5c)
        Me.p5.Controls.Add(Me.Label43)
        Me.p5.Controls.Add(Me.t5d)
        Me.p5.Controls.Add(Me.Label42)
        Me.p5.Controls.Add(Me.c5)
        Me.p5.Controls.Add(Me.Label41)
        Me.p5.Location = New System.Drawing.Point(0, 711)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(279, 173)
        Me.p5.TabIndex = 141
        Me.p5.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(3, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(68, 13)
        Me.Label40.TabIndex = 74
        Me.Label40.Text = "Question 5"
        '
        't5
        '
        Me.t5.Location = New System.Drawing.Point(108, 24)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(156, 20)
        Me.t5.TabIndex = 40
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(23, 150)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(82, 13)
        Me.Label46.TabIndex = 67
        Me.Label46.Text = "Correct Answer:"
        '
        't5a
        '
        Me.t5a.Location = New System.Drawing.Point(108, 50)
        Me.t5a.Name = "t5a"
        Me.t5a.Size = New System.Drawing.Size(156, 20)
        Me.t5a.TabIndex = 41
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(49, 120)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(56, 13)
        Me.Label45.TabIndex = 66
        Me.Label45.Text = "Answer D:"
        '
        't5b
        '
        Me.t5b.Location = New System.Drawing.Point(108, 72)
        Me.t5b.Name = "t5b"
        Me.t5b.Size = New System.Drawing.Size(156, 20)
        Me.t5b.TabIndex = 42
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(50, 97)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(55, 13)
        Me.Label44.TabIndex = 65
        Me.Label44.Text = "Answer C:"
        '
        't5c
        '
        Me.t5c.Location = New System.Drawing.Point(108, 94)
        Me.t5c.Name = "t5c"
        Me.t5c.Size = New System.Drawing.Size(156, 20)
        Me.t5c.TabIndex = 43
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(50, 75)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(55, 13)
        Me.Label43.TabIndex = 64
        Me.Label43.Text = "Answer B:"
        '
        't5d
        '
        Me.t5d.Location = New System.Drawing.Point(108, 117)
        Me.t5d.Name = "t5d"
        Me.t5d.Size = New System.Drawing.Size(156, 20)
        Me.t5d.TabIndex = 44
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(50, 53)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(55, 13)
        Me.Label42.TabIndex = 63
        Me.Label42.Text = "Answer A:"
        '
        'c5
        '
        Me.c5.FormattingEnabled = True
        Me.c5.Items.AddRange(New Object() {"a", "b", "c", "d"})
        Me.c5.Location = New System.Drawing.Point(108, 147)
        Me.c5.Name = "c5"
        Me.c5.Size = New System.Drawing.Size(156, 21)
        Me.c5.TabIndex = 45
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(29, 27)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(76, 13)
        Me.Label41.TabIndex = 62
        Me.Label41.Text = "Question Text:"
        '
        'p4
        '
        Me.p4.Controls.Add(Me.Label33)
        Me.p4.Controls.Add(Me.t4)
        Me.p4.Controls.Add(Me.Label39)
        Me.p4.Controls.Add(Me.t4a)
        Me.p4.Controls.Add(Me.Label38)
        Me.p4.Controls.Add(Me.t4b)
        Me.p4.Controls.Add(Me.Label37)
        Me.p4.Controls.Add(Me.t4c)
        Me.p4.Controls.Add(Me.Label36)
        Me.p4.Controls.Add(Me.t4d)
        Me.p4.Controls.Add(Me.Label35)
        Me.p4.Controls.Add(Me.c4)
        Me.p4.Controls.Add(Me.Label34)
        Me.p4.Location = New System.Drawing.Point(0, 534)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(279, 173)
        Me.p4.TabIndex = 141
        Me.p4.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(3, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(68, 13)
        Me.Label33.TabIndex = 61
        Me.Label33.Text = "Question 4"
        '
        't4
        '
        Me.t4.Location = New System.Drawing.Point(108, 24)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(156, 20)
        Me.t4.TabIndex = 34
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(23, 150)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(82, 13)
        Me.Label39.TabIndex = 54
        Me.Label39.Text = "Correct Answer:"
        '
        't4a
        '
        Me.t4a.Location = New System.Drawing.Point(108, 50)
        Me.t4a.Name = "t4a"
        Me.t4a.Size = New System.Drawing.Size(156, 20)
        Me.t4a.TabIndex = 35
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(49, 120)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 13)
        Me.Label38.TabIndex = 53
        Me.Label38.Text = "Answer D:"
        '
        't4b
        '
        Me.t4b.Location = New System.Drawing.Point(108, 72)
        Me.t4b.Name = "t4b"
        Me.t4b.Size = New System.Drawing.Size(156, 20)
        Me.t4b.TabIndex = 36
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(50, 97)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(55, 13)
        Me.Label37.TabIndex = 52
        Me.Label37.Text = "Answer C:"
        '
        't4c
        '
        Me.t4c.Location = New System.Drawing.Point(108, 94)
        Me.t4c.Name = "t4c"
        Me.t4c.Size = New System.Drawing.Size(156, 20)
        Me.t4c.TabIndex = 37
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(50, 75)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(55, 13)
        Me.Label36.TabIndex = 51
        Me.Label36.Text = "Answer B:"
        '
        't4d
        '
        Me.t4d.Location = New System.Drawing.Point(108, 117)
        Me.t4d.Name = "t4d"
        Me.t4d.Size = New System.Drawing.Size(156, 20)
        Me.t4d.TabIndex = 38
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(50, 53)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(55, 13)
        Me.Label35.TabIndex = 50
        Me.Label35.Text = "Answer A:"
        '
        'c4
        '
        Me.c4.FormattingEnabled = True
        Me.c4.Items.AddRange(New Object() {"a", "b", "c", "d"})
        Me.c4.Location = New System.Drawing.Point(108, 147)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(156, 21)
        Me.c4.TabIndex = 39
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(29, 27)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(76, 13)
        Me.Label34.TabIndex = 49
        Me.Label34.Text = "Question Text:"
        '
        'p3
        '
        Me.p3.Controls.Add(Me.Label26)
        Me.p3.Controls.Add(Me.t3)
        Me.p3.Controls.Add(Me.Label32)
        Me.p3.Controls.Add(Me.t3a)
        Me.p3.Controls.Add(Me.Label31)
        Me.p3.Controls.Add(Me.t3b)
        Me.p3.Controls.Add(Me.Label30)
        Me.p3.Controls.Add(Me.t3c)
        Me.p3.Controls.Add(Me.Label29)
        Me.p3.Controls.Add(Me.t3d)
        Me.p3.Controls.Add(Me.Label28)
        Me.p3.Controls.Add(Me.c3)
        Me.p3.Controls.Add(Me.Label27)
        Me.p3.Location = New System.Drawing.Point(0, 357)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(279, 173)
        Me.p3.TabIndex = 141
        Me.p3.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(3, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(68, 13)
        Me.Label26.TabIndex = 48
        Me.Label26.Text = "Question 3"
        '
        't3
        '
        Me.t3.Location = New System.Drawing.Point(108, 24)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(156, 20)
        Me.t3.TabIndex = 28
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(23, 150)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(82, 13)
        Me.Label32.TabIndex = 41
        Me.Label32.Text = "Correct Answer:"
        '
        't3a
        '
        Me.t3a.Location = New System.Drawing.Point(108, 50)
        Me.t3a.Name = "t3a"
        Me.t3a.Size = New System.Drawing.Size(156, 20)
        Me.t3a.TabIndex = 29
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(49, 120)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(56, 13)
        Me.Label31.TabIndex = 40
        Me.Label31.Text = "Answer D:"
        '
        't3b
        '
        Me.t3b.Location = New System.Drawing.Point(108, 72)
        Me.t3b.Name = "t3b"
        Me.t3b.Size = New System.Drawing.Size(156, 20)
        Me.t3b.TabIndex = 30
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(50, 97)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(55, 13)
        Me.Label30.TabIndex = 39
        Me.Label30.Text = "Answer C:"
        '
        't3c
        '
        Me.t3c.Location = New System.Drawing.Point(108, 94)
        Me.t3c.Name = "t3c"
        Me.t3c.Size = New System.Drawing.Size(156, 20)
        Me.t3c.TabIndex = 31
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(50, 75)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(55, 13)
        Me.Label29.TabIndex = 38
        Me.Label29.Text = "Answer B:"
        '
        't3d
        '
        Me.t3d.Location = New System.Drawing.Point(108, 117)
        Me.t3d.Name = "t3d"
        Me.t3d.Size = New System.Drawing.Size(156, 20)
        Me.t3d.TabIndex = 32
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(50, 53)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(55, 13)
        Me.Label28.TabIndex = 37
        Me.Label28.Text = "Answer A:"
        '
        'c3
        '
        Me.c3.FormattingEnabled = True
        Me.c3.Items.AddRange(New Object() {"a", "b", "c", "d"})
        Me.c3.Location = New System.Drawing.Point(108, 147)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(156, 21)
        Me.c3.TabIndex = 33
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(29, 27)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(76, 13)
        Me.Label27.TabIndex = 36
        Me.Label27.Text = "Question Text:"
        '
        'p2
        '
        Me.p2.Controls.Add(Me.Label19)
        Me.p2.Controls.Add(Me.t2)
        Me.p2.Controls.Add(Me.Label25)
        Me.p2.Controls.Add(Me.t2a)
        Me.p2.Controls.Add(Me.Label24)
        Me.p2.Controls.Add(Me.t2b)
        Me.p2.Controls.Add(Me.Label23)
        Me.p2.Controls.Add(Me.t2c)
        Me.p2.Controls.Add(Me.Label22)
        Me.p2.Controls.Add(Me.t2d)
        Me.p2.Controls.Add(Me.Label21)
        Me.p2.Controls.Add(Me.c2)
        Me.p2.Controls.Add(Me.Label20)
        Me.p2.Location = New System.Drawing.Point(0, 180)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(279, 173)
        Me.p2.TabIndex = 141
        Me.p2.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(68, 13)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Question 2"
        '
        't2
        '
        Me.t2.Location = New System.Drawing.Point(108, 24)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(156, 20)
        Me.t2.TabIndex = 22
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(23, 150)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 13)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "Correct Answer:"
        '
        't2a
        '
        Me.t2a.Location = New System.Drawing.Point(108, 50)
        Me.t2a.Name = "t2a"
        Me.t2a.Size = New System.Drawing.Size(156, 20)
        Me.t2a.TabIndex = 23
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(49, 120)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 13)
        Me.Label24.TabIndex = 27
        Me.Label24.Text = "Answer D:"
        '
        't2b
        '
        Me.t2b.Location = New System.Drawing.Point(108, 72)
        Me.t2b.Name = "t2b"
        Me.t2b.Size = New System.Drawing.Size(156, 20)
        Me.t2b.TabIndex = 24
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(50, 97)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 13)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "Answer C:"
        '
        't2c
        '
        Me.t2c.Location = New System.Drawing.Point(108, 94)
        Me.t2c.Name = "t2c"
        Me.t2c.Size = New System.Drawing.Size(156, 20)
        Me.t2c.TabIndex = 25
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(50, 75)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 13)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "Answer B:"
        '
        't2d
        '
        Me.t2d.Location = New System.Drawing.Point(108, 117)
        Me.t2d.Name = "t2d"
        Me.t2d.Size = New System.Drawing.Size(156, 20)
        Me.t2d.TabIndex = 26
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(50, 53)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(55, 13)
        Me.Label21.TabIndex = 24
        Me.Label21.Text = "Answer A:"
        '
        'c2
        '
        Me.c2.FormattingEnabled = True
        Me.c2.Items.AddRange(New Object() {"a", "b", "c", "d"})
        Me.c2.Location = New System.Drawing.Point(108, 147)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(156, 21)
        Me.c2.TabIndex = 27
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(29, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 13)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = "Question Text:"
        '
        'p1
        '
        Me.p1.Controls.Add(Me.Label11)
        Me.p1.Controls.Add(Me.t1)
        Me.p1.Controls.Add(Me.Label10)
        Me.p1.Controls.Add(Me.t1a)
        Me.p1.Controls.Add(Me.Label9)
        Me.p1.Controls.Add(Me.t1b)
        Me.p1.Controls.Add(Me.Label8)
        Me.p1.Controls.Add(Me.t1c)
        Me.p1.Controls.Add(Me.Label7)
        Me.p1.Controls.Add(Me.t1d)
        Me.p1.Controls.Add(Me.Label6)
        Me.p1.Controls.Add(Me.c1)
        Me.p1.Controls.Add(Me.Label5)
        Me.p1.Location = New System.Drawing.Point(0, 3)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(279, 173)
        Me.p1.TabIndex = 140
        Me.p1.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Question 1"
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(234, 505)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(153, 505)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Create Quiz"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.IndianRed
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(319, 25)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(5, 514)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 3
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.IndianRed
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(0, 25)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(5, 514)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 2
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.IndianRed
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(0, 539)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(324, 6)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 1
        Me.PictureBox4.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.IndianRed
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(324, 25)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.Image = My.Resources.Resources.vistaclose1
        Me.PictureBox7.Location = New System.Drawing.Point(285, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(36, 17)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 64
        Me.PictureBox7.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(0, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "       Create a new Quiz"
        '
        'Createnew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(324, 545)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Createnew"
        Me.Text = "Create new Quiz"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.IndianRed
        Me.Panel2.ResumeLayout(False)
        Me.p10.ResumeLayout(False)
        Me.p10.PerformLayout()
        Me.p9.ResumeLayout(False)
        Me.p9.PerformLayout()
        Me.p8.ResumeLayout(False)
        Me.p8.PerformLayout()
        Me.p7.ResumeLayout(False)
        Me.p7.PerformLayout()
        Me.p6.ResumeLayout(False)
        Me.p6.PerformLayout()
        Me.p5.ResumeLayout(False)
        Me.p5.PerformLayout()
        Me.p4.ResumeLayout(False)
        Me.p4.PerformLayout()
        Me.p3.ResumeLayout(False)
        Me.p3.PerformLayout()
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        Me.p1.ResumeLayout(False)
        Me.p1.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
