<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lbllocation = New System.Windows.Forms.Label
        Me.FileListBox1 = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbldescription = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button3 = New System.Windows.Forms.Button
        Me.lbltitle = New System.Windows.Forms.Label
        Me.lblwronganswers = New System.Windows.Forms.Label
        Me.lblanswer = New System.Windows.Forms.Label
        Me.lbld = New System.Windows.Forms.Label
        Me.lblc = New System.Windows.Forms.Label
        Me.lblb = New System.Windows.Forms.Label
        Me.lbla = New System.Windows.Forms.Label
        Me.lblnumberofquestions = New System.Windows.Forms.Label
        Me.lblquestionnumber = New System.Windows.Forms.Label
        Me.picquiz = New System.Windows.Forms.PictureBox
        Me.lstabcd = New System.Windows.Forms.ListBox
        Me.lblquestion = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Button2 = New System.Windows.Forms.Button
        Me.lblresult = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.picquiz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(0, 23)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(800, 593)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.SteelBlue
        Me.TabPage1.Controls.Add(Me.PictureBox10)
        Me.TabPage1.Controls.Add(Me.PictureBox8)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(792, 567)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(729, 4)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(28, 25)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 16
        Me.PictureBox10.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(760, 4)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(28, 25)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 14
        Me.PictureBox8.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(697, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(28, 25)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.button_unpressed
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(651, 535)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Start Quiz"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label4.Location = New System.Drawing.Point(3, 541)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(787, 23)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Copyright (c) 2006 PAT EXAMPLE"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.lbllocation)
        Me.Panel2.Controls.Add(Me.FileListBox1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.lbldescription)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(-1, 95)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(789, 417)
        Me.Panel2.TabIndex = 10
        '
        'lbllocation
        '
        Me.lbllocation.AutoSize = True
        Me.lbllocation.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbllocation.Location = New System.Drawing.Point(311, 340)
        Me.lbllocation.Name = "lbllocation"
        Me.lbllocation.Size = New System.Drawing.Size(0, 13)
        Me.lbllocation.TabIndex = 10
        '
        'FileListBox1
        '
        Me.FileListBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.FileListBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FileListBox1.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileListBox1.ForeColor = System.Drawing.Color.White
        Me.FileListBox1.FormattingEnabled = True
        Me.FileListBox1.Location = New System.Drawing.Point(181, 66)
        Me.FileListBox1.Name = "FileListBox1"
        Me.FileListBox1.Pattern = "*.*"
        Me.FileListBox1.Size = New System.Drawing.Size(438, 158)
        Me.FileListBox1.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(2, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(787, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Welcome to Talrotia Quizzer 2006"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbldescription
        '
        Me.lbldescription.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.lbldescription.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lbldescription.Location = New System.Drawing.Point(93, 244)
        Me.lbldescription.Name = "lbldescription"
        Me.lbldescription.Size = New System.Drawing.Size(624, 159)
        Me.lbldescription.TabIndex = 8
        Me.lbldescription.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label3.Location = New System.Drawing.Point(1, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(787, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "To get started pick a quiz from the list below"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.SteelBlue
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.lbltitle)
        Me.TabPage2.Controls.Add(Me.lblwronganswers)
        Me.TabPage2.Controls.Add(Me.lblanswer)
        Me.TabPage2.Controls.Add(Me.lbld)
        Me.TabPage2.Controls.Add(Me.lblc)
        Me.TabPage2.Controls.Add(Me.lblb)
        Me.TabPage2.Controls.Add(Me.lbla)
        Me.TabPage2.Controls.Add(Me.lblnumberofquestions)
        Me.TabPage2.Controls.Add(Me.lblquestionnumber)
        Me.TabPage2.Controls.Add(Me.picquiz)
        Me.TabPage2.Controls.Add(Me.lstabcd)
        Me.TabPage2.Controls.Add(Me.lblquestion)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(792, 567)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "TabPage2"
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.button_unpressed
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(648, 533)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(136, 23)
        Me.Button3.TabIndex = 29
        Me.Button3.Text = "Next Question"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lbltitle
        '
        Me.lbltitle.AutoSize = True
        Me.lbltitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbltitle.Location = New System.Drawing.Point(275, 353)
        Me.lbltitle.Name = "lbltitle"
        Me.lbltitle.Size = New System.Drawing.Size(45, 13)
        Me.lbltitle.TabIndex = 28
        Me.lbltitle.Text = "Label11"
        '
        'lblwronganswers
        '
        Me.lblwronganswers.AutoSize = True
        Me.lblwronganswers.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblwronganswers.Location = New System.Drawing.Point(358, 494)
        Me.lblwronganswers.Name = "lblwronganswers"
        Me.lblwronganswers.Size = New System.Drawing.Size(13, 13)
        Me.lblwronganswers.TabIndex = 27
        Me.lblwronganswers.Text = "0"
        '
        'lblanswer
        '
        Me.lblanswer.AutoSize = True
        Me.lblanswer.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblanswer.Location = New System.Drawing.Point(145, 429)
        Me.lblanswer.Name = "lblanswer"
        Me.lblanswer.Size = New System.Drawing.Size(45, 13)
        Me.lblanswer.TabIndex = 26
        Me.lblanswer.Text = "Label14"
        '
        'lbld
        '
        Me.lbld.AutoSize = True
        Me.lbld.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbld.Location = New System.Drawing.Point(145, 416)
        Me.lbld.Name = "lbld"
        Me.lbld.Size = New System.Drawing.Size(45, 13)
        Me.lbld.TabIndex = 25
        Me.lbld.Text = "Label14"
        '
        'lblc
        '
        Me.lblc.AutoSize = True
        Me.lblc.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblc.Location = New System.Drawing.Point(145, 403)
        Me.lblc.Name = "lblc"
        Me.lblc.Size = New System.Drawing.Size(45, 13)
        Me.lblc.TabIndex = 24
        Me.lblc.Text = "Label13"
        '
        'lblb
        '
        Me.lblb.AutoSize = True
        Me.lblb.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblb.Location = New System.Drawing.Point(145, 367)
        Me.lblb.Name = "lblb"
        Me.lblb.Size = New System.Drawing.Size(45, 13)
        Me.lblb.TabIndex = 23
        Me.lblb.Text = "Label12"
        '
        'lbla
        '
        Me.lbla.AutoSize = True
        Me.lbla.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbla.Location = New System.Drawing.Point(145, 354)
        Me.lbla.Name = "lbla"
        Me.lbla.Size = New System.Drawing.Size(45, 13)
        Me.lbla.TabIndex = 22
        Me.lbla.Text = "Label11"
        '
        'lblnumberofquestions
        '
        Me.lblnumberofquestions.AutoSize = True
        Me.lblnumberofquestions.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblnumberofquestions.Location = New System.Drawing.Point(455, 495)
        Me.lblnumberofquestions.Name = "lblnumberofquestions"
        Me.lblnumberofquestions.Size = New System.Drawing.Size(13, 13)
        Me.lblnumberofquestions.TabIndex = 21
        Me.lblnumberofquestions.Text = "1"
        '
        'lblquestionnumber
        '
        Me.lblquestionnumber.AutoSize = True
        Me.lblquestionnumber.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblquestionnumber.Location = New System.Drawing.Point(436, 495)
        Me.lblquestionnumber.Name = "lblquestionnumber"
        Me.lblquestionnumber.Size = New System.Drawing.Size(13, 13)
        Me.lblquestionnumber.TabIndex = 20
        Me.lblquestionnumber.Text = "1"
        '
        'picquiz
        '
        Me.picquiz.Location = New System.Drawing.Point(3, 447)
        Me.picquiz.Name = "picquiz"
        Me.picquiz.Size = New System.Drawing.Size(119, 118)
        Me.picquiz.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picquiz.TabIndex = 19
        Me.picquiz.TabStop = False
        '
        'lstabcd
        '
        Me.lstabcd.BackColor = System.Drawing.Color.SteelBlue
        Me.lstabcd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstabcd.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.lstabcd.ForeColor = System.Drawing.Color.Gainsboro
        Me.lstabcd.FormattingEnabled = True
        Me.lstabcd.ItemHeight = 18
        Me.lstabcd.Items.AddRange(New Object() {"Answer A", "Answer B", "Answer C", "Answer D"})
        Me.lstabcd.Location = New System.Drawing.Point(236, 187)
        Me.lstabcd.Name = "lstabcd"
        Me.lstabcd.Size = New System.Drawing.Size(310, 72)
        Me.lstabcd.TabIndex = 18
        '
        'lblquestion
        '
        Me.lblquestion.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblquestion.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblquestion.Location = New System.Drawing.Point(2, 83)
        Me.lblquestion.Name = "lblquestion"
        Me.lblquestion.Size = New System.Drawing.Size(787, 94)
        Me.lblquestion.TabIndex = 9
        Me.lblquestion.Text = "What is the name of the father of the family?"
        Me.lblquestion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label7.Location = New System.Drawing.Point(1, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(787, 23)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Question 1/1"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(2, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(787, 23)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "The Simpsons"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.SteelBlue
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.lblresult)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(792, 567)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "TabPage3"
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.button_unpressed
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(309, 283)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(187, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Go back to Start Page"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lblresult
        '
        Me.lblresult.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.lblresult.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblresult.Location = New System.Drawing.Point(225, 112)
        Me.lblresult.Name = "lblresult"
        Me.lblresult.Size = New System.Drawing.Size(340, 41)
        Me.lblresult.TabIndex = 8
        Me.lblresult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(5, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(787, 23)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Game Over"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.Label9.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label9.Location = New System.Drawing.Point(4, 76)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(787, 23)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "You scored:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.IndianRed
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(795, 25)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(5, 569)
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
        Me.PictureBox5.Size = New System.Drawing.Size(5, 569)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 2
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.IndianRed
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(0, 594)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(800, 6)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 1
        Me.PictureBox4.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.IndianRed
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 25)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.vistamin1
        Me.PictureBox1.Location = New System.Drawing.Point(732, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 17)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 63
        Me.PictureBox1.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.Image = My.Resources.Resources.vistaclose1
        Me.PictureBox7.Location = New System.Drawing.Point(761, 0)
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
        Me.Label1.Text = "       Talrotia Quizzer 2006"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Opacity = 0.8
        Me.Text = "Talrotia Quizzer 2006"
        Me.TransparencyKey = System.Drawing.Color.IndianRed
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.picquiz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FileListBox1 As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Friend WithEvents lbldescription As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblquestion As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents picquiz As System.Windows.Forms.PictureBox
    Friend WithEvents lstabcd As System.Windows.Forms.ListBox
    Friend WithEvents lblquestionnumber As System.Windows.Forms.Label
    Friend WithEvents lblnumberofquestions As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lblresult As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbld As System.Windows.Forms.Label
    Friend WithEvents lblc As System.Windows.Forms.Label
    Friend WithEvents lblb As System.Windows.Forms.Label
    Friend WithEvents lbla As System.Windows.Forms.Label
    Friend WithEvents lblanswer As System.Windows.Forms.Label
    Friend WithEvents lblwronganswers As System.Windows.Forms.Label
    Friend WithEvents lbllocation As System.Windows.Forms.Label
    Friend WithEvents lbltitle As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox

End Class
