Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 370)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 370)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(120, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 370)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(120, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(120, 370)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(120, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(120, 370)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(120, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(3, 35)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(13, 12)
        Me.Panel1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(4, 34)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(233, 330)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = "testo sys"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Yellow
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(0, 370)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(240, 30)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "Chiudi"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 30)
        Me.Label1.Text = "Sistema solare"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Location = New System.Drawing.Point(120, 237)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(120, 133)
        Me.Panel2.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Yellow
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(0, 0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(120, 20)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Pianeti nani"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Yellow
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(0, 19)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 20)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Asteroidi"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Yellow
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(0, 38)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 20)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Comete"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Yellow
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(0, 57)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 20)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Satelliti"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Yellow
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(0, 76)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 20)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Pianeti"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(0, 95)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 20)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Sole"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(0, 114)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 20)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Sistema"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.Button12)
        Me.Panel3.Controls.Add(Me.PictureBox6)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Button11)
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Controls.Add(Me.Button9)
        Me.Panel3.Location = New System.Drawing.Point(7, 90)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(21, 20)
        Me.Panel3.Visible = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Yellow
        Me.Button12.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button12.Location = New System.Drawing.Point(85, 305)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(70, 35)
        Me.Button12.TabIndex = 5
        Me.Button12.Text = "<>"
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(0, 40)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 30)
        Me.Label2.Text = "Sole"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Yellow
        Me.Button11.Location = New System.Drawing.Point(160, 370)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(80, 30)
        Me.Button11.TabIndex = 2
        Me.Button11.Text = "Info"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Yellow
        Me.Button10.Location = New System.Drawing.Point(80, 370)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(80, 30)
        Me.Button10.TabIndex = 1
        Me.Button10.Text = "Dati"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Yellow
        Me.Button9.Location = New System.Drawing.Point(0, 370)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(80, 30)
        Me.Button9.TabIndex = 0
        Me.Button9.Text = "Indietro"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.TextBox2)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Button13)
        Me.Panel4.Location = New System.Drawing.Point(13, 130)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(15, 18)
        Me.Panel4.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Black
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(0, 30)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(240, 340)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(240, 30)
        Me.Label3.Text = "Dati Sole"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Yellow
        Me.Button13.Location = New System.Drawing.Point(0, 370)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(240, 30)
        Me.Button13.TabIndex = 0
        Me.Button13.Text = "Chiudi"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.TextBox3)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.Button14)
        Me.Panel5.Location = New System.Drawing.Point(39, 236)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(16, 15)
        Me.Panel5.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Black
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(0, 30)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(240, 334)
        Me.TextBox3.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(240, 30)
        Me.Label4.Text = "Info Sole"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Yellow
        Me.Button14.Location = New System.Drawing.Point(0, 370)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(240, 30)
        Me.Button14.TabIndex = 0
        Me.Button14.Text = "Chiudi"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Controls.Add(Me.Panel8)
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.PictureBox14)
        Me.Panel6.Controls.Add(Me.PictureBox13)
        Me.Panel6.Controls.Add(Me.PictureBox12)
        Me.Panel6.Controls.Add(Me.PictureBox11)
        Me.Panel6.Controls.Add(Me.PictureBox10)
        Me.Panel6.Controls.Add(Me.PictureBox9)
        Me.Panel6.Controls.Add(Me.PictureBox8)
        Me.Panel6.Controls.Add(Me.PictureBox7)
        Me.Panel6.Controls.Add(Me.Button15)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Location = New System.Drawing.Point(3, 191)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(28, 29)
        Me.Panel6.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Controls.Add(Me.TextBox4)
        Me.Panel8.Controls.Add(Me.Button21)
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Location = New System.Drawing.Point(98, 110)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(22, 25)
        Me.Panel8.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Black
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(0, 30)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox4.Size = New System.Drawing.Size(240, 339)
        Me.TextBox4.TabIndex = 2
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Yellow
        Me.Button21.Location = New System.Drawing.Point(0, 370)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(240, 30)
        Me.Button21.TabIndex = 1
        Me.Button21.Text = "Chiudi"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Black
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.Yellow
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(240, 30)
        Me.Label17.Text = "Label17"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Controls.Add(Me.Button20)
        Me.Panel7.Controls.Add(Me.Button19)
        Me.Panel7.Controls.Add(Me.Button18)
        Me.Panel7.Controls.Add(Me.Button17)
        Me.Panel7.Controls.Add(Me.PictureBox15)
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(28, 24)
        Me.Panel7.Visible = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Yellow
        Me.Button20.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button20.Location = New System.Drawing.Point(85, 286)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(70, 35)
        Me.Button20.TabIndex = 5
        Me.Button20.Text = "<>"
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Yellow
        Me.Button19.Location = New System.Drawing.Point(160, 370)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(80, 30)
        Me.Button19.TabIndex = 4
        Me.Button19.Text = "Info"
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Yellow
        Me.Button18.Location = New System.Drawing.Point(80, 370)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(80, 30)
        Me.Button18.TabIndex = 3
        Me.Button18.Text = "Dati"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Yellow
        Me.Button17.Location = New System.Drawing.Point(0, 370)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(80, 30)
        Me.Button17.TabIndex = 2
        Me.Button17.Text = "Indietro"
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(0, 30)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.Yellow
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(240, 30)
        Me.Label16.Text = "Label16"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(148, 312)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 20)
        Me.Label15.Text = "Nettuno"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(27, 312)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 20)
        Me.Label14.Text = "Marte"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(148, 237)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 20)
        Me.Label13.Text = "Urano"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(27, 237)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 20)
        Me.Label12.Text = "Terra"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(148, 162)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 20)
        Me.Label11.Text = "Saturno"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(27, 162)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 20)
        Me.Label10.Text = "Venere"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(148, 87)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 20)
        Me.Label9.Text = "Giove"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(27, 87)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 20)
        Me.Label8.Text = "Mercurio"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(135, 338)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 20)
        Me.Label7.Text = "Gioviani"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(13, 338)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 20)
        Me.Label6.Text = "Terrestri"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(148, 260)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(27, 260)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(148, 185)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(27, 185)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(148, 110)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(27, 110)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(148, 35)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(27, 35)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Yellow
        Me.Button15.Location = New System.Drawing.Point(0, 370)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(240, 30)
        Me.Button15.TabIndex = 1
        Me.Button15.Text = "Chiudi"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(240, 30)
        Me.Label5.Text = "Pianeti"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Controls.Add(Me.Panel11)
        Me.Panel9.Controls.Add(Me.Panel10)
        Me.Panel9.Controls.Add(Me.ComboBox8)
        Me.Panel9.Controls.Add(Me.ComboBox7)
        Me.Panel9.Controls.Add(Me.ComboBox6)
        Me.Panel9.Controls.Add(Me.ComboBox5)
        Me.Panel9.Controls.Add(Me.ComboBox4)
        Me.Panel9.Controls.Add(Me.ComboBox3)
        Me.Panel9.Controls.Add(Me.PictureBox23)
        Me.Panel9.Controls.Add(Me.PictureBox22)
        Me.Panel9.Controls.Add(Me.PictureBox21)
        Me.Panel9.Controls.Add(Me.PictureBox20)
        Me.Panel9.Controls.Add(Me.PictureBox19)
        Me.Panel9.Controls.Add(Me.PictureBox18)
        Me.Panel9.Controls.Add(Me.PictureBox17)
        Me.Panel9.Controls.Add(Me.PictureBox16)
        Me.Panel9.Controls.Add(Me.Button22)
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Location = New System.Drawing.Point(27, 161)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(28, 24)
        Me.Panel9.Visible = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Controls.Add(Me.TextBox5)
        Me.Panel11.Controls.Add(Me.Button26)
        Me.Panel11.Controls.Add(Me.Label20)
        Me.Panel11.Location = New System.Drawing.Point(101, 63)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(22, 24)
        Me.Panel11.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.Black
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.ForeColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(0, 30)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox5.Size = New System.Drawing.Size(240, 330)
        Me.TextBox5.TabIndex = 2
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Yellow
        Me.Button26.ForeColor = System.Drawing.Color.Black
        Me.Button26.Location = New System.Drawing.Point(0, 370)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(240, 30)
        Me.Button26.TabIndex = 1
        Me.Button26.Text = "Chiudi"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.Yellow
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(240, 30)
        Me.Label20.Text = "Label20"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.Controls.Add(Me.PictureBox24)
        Me.Panel10.Controls.Add(Me.Button25)
        Me.Panel10.Controls.Add(Me.Button24)
        Me.Panel10.Controls.Add(Me.Button23)
        Me.Panel10.Controls.Add(Me.Label19)
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(28, 29)
        Me.Panel10.Visible = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Location = New System.Drawing.Point(0, 30)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Yellow
        Me.Button25.Location = New System.Drawing.Point(160, 370)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(80, 30)
        Me.Button25.TabIndex = 3
        Me.Button25.Text = "Info"
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Yellow
        Me.Button24.Location = New System.Drawing.Point(80, 370)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(80, 30)
        Me.Button24.TabIndex = 2
        Me.Button24.Text = "Dati"
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Yellow
        Me.Button23.Location = New System.Drawing.Point(0, 370)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(80, 30)
        Me.Button23.TabIndex = 1
        Me.Button23.Text = "Indietro"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(240, 30)
        Me.Label19.Text = "Label19"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBox8
        '
        Me.ComboBox8.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox8.ForeColor = System.Drawing.Color.Black
        Me.ComboBox8.Items.Add("<NETTUNO>")
        Me.ComboBox8.Items.Add("Tritone")
        Me.ComboBox8.Items.Add("Proteo")
        Me.ComboBox8.Items.Add("Nereide")
        Me.ComboBox8.Items.Add("Larissa")
        Me.ComboBox8.Items.Add("Galatea")
        Me.ComboBox8.Items.Add("Despina")
        Me.ComboBox8.Items.Add("Talassa")
        Me.ComboBox8.Items.Add("Alimede")
        Me.ComboBox8.Items.Add("Neso")
        Me.ComboBox8.Items.Add("Naiade")
        Me.ComboBox8.Items.Add("Sao")
        Me.ComboBox8.Items.Add("Laomedea")
        Me.ComboBox8.Items.Add("Psamate")
        Me.ComboBox8.Location = New System.Drawing.Point(135, 326)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(100, 22)
        Me.ComboBox8.TabIndex = 24
        '
        'ComboBox7
        '
        Me.ComboBox7.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox7.ForeColor = System.Drawing.Color.Black
        Me.ComboBox7.Items.Add("<URANO>")
        Me.ComboBox7.Items.Add("Titania")
        Me.ComboBox7.Items.Add("Oberon")
        Me.ComboBox7.Items.Add("Umbriel")
        Me.ComboBox7.Items.Add("Ariel")
        Me.ComboBox7.Items.Add("Miranda")
        Me.ComboBox7.Items.Add("Sicorace")
        Me.ComboBox7.Items.Add("Puck")
        Me.ComboBox7.Items.Add("Porzia")
        Me.ComboBox7.Items.Add("Calibano")
        Me.ComboBox7.Items.Add("Giulietta")
        Me.ComboBox7.Items.Add("Belinda")
        Me.ComboBox7.Items.Add("Cressida")
        Me.ComboBox7.Items.Add("Rosalinda")
        Me.ComboBox7.Items.Add("Desdemona")
        Me.ComboBox7.Items.Add("Bianca")
        Me.ComboBox7.Items.Add("Ofelia")
        Me.ComboBox7.Items.Add("Cordelia")
        Me.ComboBox7.Items.Add("Setebos")
        Me.ComboBox7.Items.Add("Prospero")
        Me.ComboBox7.Items.Add("Perdita")
        Me.ComboBox7.Items.Add("Mab")
        Me.ComboBox7.Items.Add("Stefano")
        Me.ComboBox7.Items.Add("Cupido")
        Me.ComboBox7.Items.Add("Francisco")
        Me.ComboBox7.Items.Add("Ferdinando")
        Me.ComboBox7.Items.Add("Margherita")
        Me.ComboBox7.Items.Add("Trinculo")
        Me.ComboBox7.Location = New System.Drawing.Point(135, 244)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(100, 22)
        Me.ComboBox7.TabIndex = 23
        '
        'ComboBox6
        '
        Me.ComboBox6.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox6.ForeColor = System.Drawing.Color.Black
        Me.ComboBox6.Items.Add("<SATURNO>")
        Me.ComboBox6.Items.Add("Titano")
        Me.ComboBox6.Items.Add("Rea")
        Me.ComboBox6.Items.Add("Giapeto")
        Me.ComboBox6.Items.Add("Dione")
        Me.ComboBox6.Items.Add("Teti")
        Me.ComboBox6.Items.Add("Encelado")
        Me.ComboBox6.Items.Add("Mimas")
        Me.ComboBox6.Items.Add("Iperione")
        Me.ComboBox6.Items.Add("Febe")
        Me.ComboBox6.Items.Add("Giano")
        Me.ComboBox6.Items.Add("Epimeteo")
        Me.ComboBox6.Items.Add("Prometeo")
        Me.ComboBox6.Items.Add("Pandora")
        Me.ComboBox6.Items.Add("Siarnaq")
        Me.ComboBox6.Items.Add("Elena")
        Me.ComboBox6.Items.Add("Albiorix")
        Me.ComboBox6.Items.Add("Atlante")
        Me.ComboBox6.Items.Add("Pan")
        Me.ComboBox6.Items.Add("Telesto")
        Me.ComboBox6.Items.Add("Paaliaq")
        Me.ComboBox6.Items.Add("Calipso")
        Me.ComboBox6.Items.Add("Ymir")
        Me.ComboBox6.Items.Add("Kiviuq")
        Me.ComboBox6.Items.Add("Tarvos")
        Me.ComboBox6.Items.Add("Ijiraq")
        Me.ComboBox6.Items.Add("Erriapo")
        Me.ComboBox6.Location = New System.Drawing.Point(135, 162)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(100, 22)
        Me.ComboBox6.TabIndex = 22
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox5.Items.Add("<GIOVE>")
        Me.ComboBox5.Items.Add("Ganimede")
        Me.ComboBox5.Items.Add("Callisto")
        Me.ComboBox5.Items.Add("Io")
        Me.ComboBox5.Items.Add("Europa")
        Me.ComboBox5.Items.Add("Amaltea")
        Me.ComboBox5.Items.Add("Imalia")
        Me.ComboBox5.Items.Add("Tebe")
        Me.ComboBox5.Items.Add("Elara")
        Me.ComboBox5.Items.Add("Pasifae")
        Me.ComboBox5.Items.Add("Carme")
        Me.ComboBox5.Items.Add("Metis")
        Me.ComboBox5.Items.Add("Sinope")
        Me.ComboBox5.Items.Add("Lisitea")
        Me.ComboBox5.Items.Add("Ananke")
        Me.ComboBox5.Items.Add("Leda")
        Me.ComboBox5.Items.Add("Adrastea")
        Me.ComboBox5.Location = New System.Drawing.Point(135, 80)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(100, 22)
        Me.ComboBox5.TabIndex = 21
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox4.Items.Add("<MARTE>")
        Me.ComboBox4.Items.Add("Phobos")
        Me.ComboBox4.Items.Add("Deimos")
        Me.ComboBox4.Location = New System.Drawing.Point(5, 326)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(100, 22)
        Me.ComboBox4.TabIndex = 20
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.Items.Add("<TERRA>")
        Me.ComboBox3.Items.Add("Luna")
        Me.ComboBox3.Location = New System.Drawing.Point(5, 244)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(100, 22)
        Me.ComboBox3.TabIndex = 19
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(160, 276)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(160, 194)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(160, 112)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(160, 30)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(30, 276)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(30, 194)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(30, 112)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(30, 30)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Yellow
        Me.Button22.Location = New System.Drawing.Point(0, 370)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(240, 30)
        Me.Button22.TabIndex = 1
        Me.Button22.Text = "Chiudi"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.Yellow
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(240, 30)
        Me.Label18.Text = "Satelliti"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Black
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Controls.Add(Me.Label22)
        Me.Panel12.Controls.Add(Me.Button29)
        Me.Panel12.Controls.Add(Me.PictureBox25)
        Me.Panel12.Controls.Add(Me.Button28)
        Me.Panel12.Controls.Add(Me.Button27)
        Me.Panel12.Controls.Add(Me.Label21)
        Me.Panel12.Location = New System.Drawing.Point(210, 101)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(25, 26)
        Me.Panel12.Visible = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Black
        Me.Panel13.Controls.Add(Me.TextBox6)
        Me.Panel13.Controls.Add(Me.Button30)
        Me.Panel13.Controls.Add(Me.Label23)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(25, 26)
        Me.Panel13.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.Black
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.ForeColor = System.Drawing.Color.White
        Me.TextBox6.Location = New System.Drawing.Point(0, 30)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox6.Size = New System.Drawing.Size(240, 330)
        Me.TextBox6.TabIndex = 3
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Yellow
        Me.Button30.Location = New System.Drawing.Point(0, 370)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(240, 30)
        Me.Button30.TabIndex = 2
        Me.Button30.Text = "Chiudi"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.Yellow
        Me.Label23.Location = New System.Drawing.Point(0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(240, 30)
        Me.Label23.Text = "Info Comete"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.Yellow
        Me.Label22.Location = New System.Drawing.Point(0, 270)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(240, 25)
        Me.Label22.Text = "Label22"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Yellow
        Me.Button29.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button29.Location = New System.Drawing.Point(85, 314)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(70, 35)
        Me.Button29.TabIndex = 4
        Me.Button29.Text = "<>"
        '
        'PictureBox25
        '
        Me.PictureBox25.Location = New System.Drawing.Point(0, 30)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Yellow
        Me.Button28.Location = New System.Drawing.Point(120, 370)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(120, 30)
        Me.Button28.TabIndex = 2
        Me.Button28.Text = "Info"
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Yellow
        Me.Button27.Location = New System.Drawing.Point(0, 370)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(120, 30)
        Me.Button27.TabIndex = 1
        Me.Button27.Text = "Indietro"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Yellow
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(240, 30)
        Me.Label21.Text = "Comete"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Black
        Me.Panel14.Controls.Add(Me.Panel15)
        Me.Panel14.Controls.Add(Me.ComboBox1)
        Me.Panel14.Controls.Add(Me.Label25)
        Me.Panel14.Controls.Add(Me.Button32)
        Me.Panel14.Controls.Add(Me.Label24)
        Me.Panel14.Controls.Add(Me.Button31)
        Me.Panel14.Location = New System.Drawing.Point(197, 130)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(25, 24)
        Me.Panel14.Visible = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Black
        Me.Panel15.Controls.Add(Me.TextBox7)
        Me.Panel15.Controls.Add(Me.Button33)
        Me.Panel15.Controls.Add(Me.Label26)
        Me.Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(54, 47)
        Me.Panel15.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.Black
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.ForeColor = System.Drawing.Color.White
        Me.TextBox7.Location = New System.Drawing.Point(0, 30)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox7.Size = New System.Drawing.Size(240, 330)
        Me.TextBox7.TabIndex = 2
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Yellow
        Me.Button33.Location = New System.Drawing.Point(0, 370)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(240, 30)
        Me.Button33.TabIndex = 1
        Me.Button33.Text = "Indietro"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Black
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.Yellow
        Me.Label26.Location = New System.Drawing.Point(0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(240, 30)
        Me.Label26.Text = "Label26"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBox1.Items.Add("<Asteroidi>")
        Me.ComboBox1.Items.Add("Cerere")
        Me.ComboBox1.Items.Add("Vesta")
        Me.ComboBox1.Items.Add("Pallade")
        Me.ComboBox1.Items.Add("Igea")
        Me.ComboBox1.Items.Add("Davida")
        Me.ComboBox1.Items.Add("Interamnia")
        Me.ComboBox1.Items.Add("Europa")
        Me.ComboBox1.Items.Add("Ettore")
        Me.ComboBox1.Items.Add("Giunone")
        Me.ComboBox1.Items.Add("Silvia")
        Me.ComboBox1.Items.Add("Eufrosine")
        Me.ComboBox1.Items.Add("Eunomia")
        Me.ComboBox1.Items.Add("Psiche")
        Me.ComboBox1.Items.Add("Cibele")
        Me.ComboBox1.Items.Add("Bamberga")
        Me.ComboBox1.Items.Add("Patientia")
        Me.ComboBox1.Items.Add("Ercolina")
        Me.ComboBox1.Items.Add("Camilla")
        Me.ComboBox1.Items.Add("Doris")
        Me.ComboBox1.Items.Add("Eugenia")
        Me.ComboBox1.Items.Add("Anfitrite")
        Me.ComboBox1.Items.Add("Ermione")
        Me.ComboBox1.Items.Add("Diotima")
        Me.ComboBox1.Items.Add("Egeria")
        Me.ComboBox1.Items.Add("Aurora")
        Me.ComboBox1.Items.Add("Tisbe")
        Me.ComboBox1.Items.Add("Temi")
        Me.ComboBox1.Location = New System.Drawing.Point(30, 191)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(180, 30)
        Me.ComboBox1.TabIndex = 4
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.Yellow
        Me.Label25.Location = New System.Drawing.Point(30, 155)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(180, 30)
        Me.Label25.Text = "Principali Asteroidi"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Yellow
        Me.Button32.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Button32.ForeColor = System.Drawing.Color.Black
        Me.Button32.Location = New System.Drawing.Point(30, 54)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(180, 30)
        Me.Button32.TabIndex = 2
        Me.Button32.Text = "Info"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.Location = New System.Drawing.Point(0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(240, 30)
        Me.Label24.Text = "Asteroidi"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Yellow
        Me.Button31.Location = New System.Drawing.Point(0, 370)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(240, 30)
        Me.Button31.TabIndex = 0
        Me.Button31.Text = "Chiudi"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Black
        Me.Panel16.Controls.Add(Me.Panel18)
        Me.Panel16.Controls.Add(Me.Panel17)
        Me.Panel16.Controls.Add(Me.Button40)
        Me.Panel16.Controls.Add(Me.Button39)
        Me.Panel16.Controls.Add(Me.Button38)
        Me.Panel16.Controls.Add(Me.Button37)
        Me.Panel16.Controls.Add(Me.Button36)
        Me.Panel16.Controls.Add(Me.Button35)
        Me.Panel16.Controls.Add(Me.Button34)
        Me.Panel16.Controls.Add(Me.Label27)
        Me.Panel16.Location = New System.Drawing.Point(77, 322)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(28, 26)
        Me.Panel16.Visible = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Black
        Me.Panel17.Controls.Add(Me.Button43)
        Me.Panel17.Controls.Add(Me.Button42)
        Me.Panel17.Controls.Add(Me.Button41)
        Me.Panel17.Controls.Add(Me.PictureBox26)
        Me.Panel17.Controls.Add(Me.Label28)
        Me.Panel17.Location = New System.Drawing.Point(7, 3)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(21, 18)
        Me.Panel17.Visible = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Yellow
        Me.Button43.Location = New System.Drawing.Point(160, 370)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(80, 30)
        Me.Button43.TabIndex = 4
        Me.Button43.Text = "Info"
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Yellow
        Me.Button42.Location = New System.Drawing.Point(80, 370)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(80, 30)
        Me.Button42.TabIndex = 3
        Me.Button42.Text = "Dati"
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Yellow
        Me.Button41.Location = New System.Drawing.Point(0, 370)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(80, 30)
        Me.Button41.TabIndex = 2
        Me.Button41.Text = "Indietro"
        '
        'PictureBox26
        '
        Me.PictureBox26.Location = New System.Drawing.Point(0, 30)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.ForeColor = System.Drawing.Color.Yellow
        Me.Label28.Location = New System.Drawing.Point(0, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(240, 30)
        Me.Label28.Text = "Label28"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Yellow
        Me.Button40.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Button40.Location = New System.Drawing.Point(30, 320)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(180, 30)
        Me.Button40.TabIndex = 7
        Me.Button40.Text = "Eris"
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Yellow
        Me.Button39.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Button39.Location = New System.Drawing.Point(30, 270)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(180, 30)
        Me.Button39.TabIndex = 6
        Me.Button39.Text = "Makemake"
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Yellow
        Me.Button38.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Button38.Location = New System.Drawing.Point(30, 220)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(180, 30)
        Me.Button38.TabIndex = 5
        Me.Button38.Text = "Haumea"
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Yellow
        Me.Button37.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Button37.Location = New System.Drawing.Point(30, 170)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(180, 30)
        Me.Button37.TabIndex = 4
        Me.Button37.Text = "Plutone"
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Yellow
        Me.Button36.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Button36.Location = New System.Drawing.Point(30, 120)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(180, 30)
        Me.Button36.TabIndex = 3
        Me.Button36.Text = "Cerere"
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Yellow
        Me.Button35.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Button35.Location = New System.Drawing.Point(30, 50)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(180, 30)
        Me.Button35.TabIndex = 2
        Me.Button35.Text = "Info"
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Yellow
        Me.Button34.Location = New System.Drawing.Point(0, 370)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(240, 30)
        Me.Button34.TabIndex = 1
        Me.Button34.Text = "Chiudi"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.Yellow
        Me.Label27.Location = New System.Drawing.Point(0, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(240, 30)
        Me.Label27.Text = "Pianeti Nani"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Label30)
        Me.Panel19.Controls.Add(Me.PictureBox27)
        Me.Panel19.Location = New System.Drawing.Point(77, 140)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(19, 20)
        Me.Panel19.Visible = False
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Black
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label30.ForeColor = System.Drawing.Color.Yellow
        Me.Label30.Location = New System.Drawing.Point(243, 225)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(153, 12)
        Me.Label30.Text = "Testi e foto tratte da wikipedia"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox27
        '
        Me.PictureBox27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(19, 20)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Black
        Me.Panel18.Controls.Add(Me.TextBox8)
        Me.Panel18.Controls.Add(Me.Button44)
        Me.Panel18.Controls.Add(Me.Label29)
        Me.Panel18.Location = New System.Drawing.Point(216, 326)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(19, 23)
        Me.Panel18.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.Black
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.ForeColor = System.Drawing.Color.White
        Me.TextBox8.Location = New System.Drawing.Point(0, 30)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox8.Size = New System.Drawing.Size(240, 330)
        Me.TextBox8.TabIndex = 2
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Yellow
        Me.Button44.Location = New System.Drawing.Point(0, 370)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(240, 30)
        Me.Button44.TabIndex = 1
        Me.Button44.Text = "Chiudi"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.Yellow
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(240, 30)
        Me.Label29.Text = "Label29"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 400)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "Form1"
        Me.Text = "SolSyS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
