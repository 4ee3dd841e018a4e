Partial Class Einstellungen
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Einstellungen))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MetroTabControl1 = New MetroSuite.MetroTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.MetroTabControl2 = New MetroSuite.MetroTabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MetroButton11 = New MetroSuite.MetroButton()
        Me.MetroButton10 = New MetroSuite.MetroButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.MetroButton9 = New MetroSuite.MetroButton()
        Me.MetroButton8 = New MetroSuite.MetroButton()
        Me.MetroButton7 = New MetroSuite.MetroButton()
        Me.MetroTextbox4 = New MetroSuite.MetroTextbox()
        Me.MetroTextbox3 = New MetroSuite.MetroTextbox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.MetroLabel34 = New MetroSuite.MetroLabel()
        Me.MetroLabel33 = New MetroSuite.MetroLabel()
        Me.MetroButton16 = New MetroSuite.MetroButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.MetroLabel5 = New MetroSuite.MetroLabel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.MetroButton6 = New MetroSuite.MetroButton()
        Me.MetroButton5 = New MetroSuite.MetroButton()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.MetroLabel2 = New MetroSuite.MetroLabel()
        Me.MetroLabel1 = New MetroSuite.MetroLabel()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.MetroTabControl4 = New MetroSuite.MetroTabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.MetroButton1 = New MetroSuite.MetroButton()
        Me.MetroButton13 = New MetroSuite.MetroButton()
        Me.MetroLabel28 = New MetroSuite.MetroLabel()
        Me.MetroButton12 = New MetroSuite.MetroButton()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.MetroTabControl5 = New MetroSuite.MetroTabControl()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.MetroLabel29 = New MetroSuite.MetroLabel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.MetroLabel32 = New MetroSuite.MetroLabel()
        Me.MetroButton15 = New MetroSuite.MetroButton()
        Me.MetroButton14 = New MetroSuite.MetroButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.MetroLabel31 = New MetroSuite.MetroLabel()
        Me.MetroLabel30 = New MetroSuite.MetroLabel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.MetroTabControl3 = New MetroSuite.MetroTabControl()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.MetroLabel17 = New MetroSuite.MetroLabel()
        Me.MetroLabel16 = New MetroSuite.MetroLabel()
        Me.MetroLabel15 = New MetroSuite.MetroLabel()
        Me.MetroLabel14 = New MetroSuite.MetroLabel()
        Me.MetroLabel13 = New MetroSuite.MetroLabel()
        Me.MetroLabel12 = New MetroSuite.MetroLabel()
        Me.MetroLabel11 = New MetroSuite.MetroLabel()
        Me.MetroLabel10 = New MetroSuite.MetroLabel()
        Me.MetroLabel9 = New MetroSuite.MetroLabel()
        Me.MetroLabel8 = New MetroSuite.MetroLabel()
        Me.MetroLabel7 = New MetroSuite.MetroLabel()
        Me.MetroLabel6 = New MetroSuite.MetroLabel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.MetroButton4 = New MetroSuite.MetroButton()
        Me.MetroLabel4 = New MetroSuite.MetroLabel()
        Me.MetroLabel3 = New MetroSuite.MetroLabel()
        Me.MetroButton2 = New MetroSuite.MetroButton()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.MetroLabel27 = New MetroSuite.MetroLabel()
        Me.MetroLabel26 = New MetroSuite.MetroLabel()
        Me.MetroLabel25 = New MetroSuite.MetroLabel()
        Me.MetroLabel24 = New MetroSuite.MetroLabel()
        Me.MetroLabel23 = New MetroSuite.MetroLabel()
        Me.MetroLabel22 = New MetroSuite.MetroLabel()
        Me.MetroLabel21 = New MetroSuite.MetroLabel()
        Me.MetroLabel20 = New MetroSuite.MetroLabel()
        Me.MetroLabel19 = New MetroSuite.MetroLabel()
        Me.MetroLabel18 = New MetroSuite.MetroLabel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.MetroButton3 = New MetroSuite.MetroButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MetroTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.MetroTabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.MetroTabControl4.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.MetroTabControl5.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.MetroTabControl3.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(221, 37)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Einstellungen"
        '
        'MetroTabControl1
        '
        Me.MetroTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroTabControl1.AnimationSpeed = 80
        Me.MetroTabControl1.Appearance = System.Windows.Forms.Appearance.Normal
        Me.MetroTabControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTabControl1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.MetroTabControl1.Controls.Add(Me.TabPage1)
        Me.MetroTabControl1.Controls.Add(Me.TabPage2)
        Me.MetroTabControl1.Controls.Add(Me.TabPage4)
        Me.MetroTabControl1.Controls.Add(Me.TabPage6)
        Me.MetroTabControl1.Controls.Add(Me.TabPage7)
        Me.MetroTabControl1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroTabControl1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroTabControl1.HeaderItemColor = System.Drawing.Color.White
        Me.MetroTabControl1.HotTrack = True
        Me.MetroTabControl1.HoverBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroTabControl1.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroTabControl1.ItemColor = System.Drawing.Color.Gray
        Me.MetroTabControl1.ItemForeColor = System.Drawing.Color.Black
        Me.MetroTabControl1.ItemSize = New System.Drawing.Size(50, 200)
        Me.MetroTabControl1.ItemTextAlign = System.Drawing.StringAlignment.Near
        Me.MetroTabControl1.Location = New System.Drawing.Point(0, 93)
        Me.MetroTabControl1.Multiline = True
        Me.MetroTabControl1.Name = "MetroTabControl1"
        Me.MetroTabControl1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl1.SelectedForeColor = System.Drawing.Color.White
        Me.MetroTabControl1.SelectedIndex = 0
        Me.MetroTabControl1.SelectedItemColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl1.SelectedItemLineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl1.Size = New System.Drawing.Size(997, 556)
        Me.MetroTabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MetroTabControl1.TabContainerColor = System.Drawing.Color.Silver
        Me.MetroTabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.MetroTabControl2)
        Me.TabPage1.Location = New System.Drawing.Point(204, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(789, 548)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Allgemeine Einstellungen"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'MetroTabControl2
        '
        Me.MetroTabControl2.Alignment = System.Windows.Forms.TabAlignment.Top
        Me.MetroTabControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroTabControl2.AnimationSpeed = 60
        Me.MetroTabControl2.Appearance = System.Windows.Forms.Appearance.Normal
        Me.MetroTabControl2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTabControl2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.MetroTabControl2.Controls.Add(Me.TabPage3)
        Me.MetroTabControl2.Controls.Add(Me.TabPage5)
        Me.MetroTabControl2.Controls.Add(Me.TabPage16)
        Me.MetroTabControl2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroTabControl2.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroTabControl2.HeaderItemColor = System.Drawing.Color.White
        Me.MetroTabControl2.HotTrack = True
        Me.MetroTabControl2.HoverBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl2.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl2.ItemColor = System.Drawing.Color.White
        Me.MetroTabControl2.ItemForeColor = System.Drawing.Color.Black
        Me.MetroTabControl2.ItemSize = New System.Drawing.Size(160, 35)
        Me.MetroTabControl2.ItemTextAlign = System.Drawing.StringAlignment.Near
        Me.MetroTabControl2.Location = New System.Drawing.Point(0, -4)
        Me.MetroTabControl2.Multiline = True
        Me.MetroTabControl2.Name = "MetroTabControl2"
        Me.MetroTabControl2.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroTabControl2.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl2.SelectedIndex = 0
        Me.MetroTabControl2.SelectedItemColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroTabControl2.SelectedItemLineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroTabControl2.Size = New System.Drawing.Size(789, 549)
        Me.MetroTabControl2.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MetroTabControl2.TabContainerColor = System.Drawing.Color.Silver
        Me.MetroTabControl2.TabIndex = 2
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 39)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(781, 506)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Willkommen"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label7.Location = New System.Drawing.Point(460, 460)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 21)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Viel Spaß!"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(8, 206)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(688, 105)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.PictureBox1.Image = My.Resources.Resources.Speedie_1_Final_
        Me.PictureBox1.Location = New System.Drawing.Point(321, 356)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(114, 125)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(7, 172)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(126, 21)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Übersichtlicher"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(8, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(706, 30)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(6, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(253, 28)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Allgemeine Einstellungen"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(381, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Hier finden sie allgemeine Einstellungen wie zum Beispiel die Startseite."
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TextBox2)
        Me.TabPage5.Controls.Add(Me.PictureBox3)
        Me.TabPage5.Controls.Add(Me.MetroButton11)
        Me.TabPage5.Controls.Add(Me.MetroButton10)
        Me.TabPage5.Controls.Add(Me.Label13)
        Me.TabPage5.Controls.Add(Me.MetroButton9)
        Me.TabPage5.Controls.Add(Me.MetroButton8)
        Me.TabPage5.Controls.Add(Me.MetroButton7)
        Me.TabPage5.Controls.Add(Me.MetroTextbox4)
        Me.TabPage5.Controls.Add(Me.MetroTextbox3)
        Me.TabPage5.Controls.Add(Me.Label12)
        Me.TabPage5.Controls.Add(Me.Label11)
        Me.TabPage5.Location = New System.Drawing.Point(4, 39)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(781, 506)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Startseite"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.Location = New System.Drawing.Point(787, 130)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(84, 23)
        Me.TextBox2.TabIndex = 15
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = My.Resources.Resources.home
        Me.PictureBox3.Location = New System.Drawing.Point(623, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(139, 94)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 14
        Me.PictureBox3.TabStop = False
        '
        'MetroButton11
        '
        Me.MetroButton11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroButton11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton11.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton11.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton11.DrawBorder = False
        Me.MetroButton11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton11.ForeColor = System.Drawing.Color.White
        Me.MetroButton11.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton11.Location = New System.Drawing.Point(655, 469)
        Me.MetroButton11.Name = "MetroButton11"
        Me.MetroButton11.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton11.Size = New System.Drawing.Size(120, 31)
        Me.MetroButton11.TabIndex = 13
        Me.MetroButton11.Text = "OK"
        '
        'MetroButton10
        '
        Me.MetroButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroButton10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton10.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton10.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton10.DrawBorder = False
        Me.MetroButton10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton10.ForeColor = System.Drawing.Color.White
        Me.MetroButton10.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton10.Location = New System.Drawing.Point(531, 469)
        Me.MetroButton10.Name = "MetroButton10"
        Me.MetroButton10.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton10.Size = New System.Drawing.Size(117, 31)
        Me.MetroButton10.TabIndex = 12
        Me.MetroButton10.Text = "Zurücksetzen"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(71, 361)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(544, 30)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Um ""Eigende Seite Setzen"", zu benutzen, kopieren sie über die Adressleiste die Se" &
    "itenadresse in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "beide Textleisten herein und betätigen sie den Button um ihre Wunschwebseite a" &
    "ls Startseite zu setzen."
        '
        'MetroButton9
        '
        Me.MetroButton9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroButton9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton9.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton9.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton9.DrawBorder = False
        Me.MetroButton9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton9.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MetroButton9.Location = New System.Drawing.Point(500, 304)
        Me.MetroButton9.Name = "MetroButton9"
        Me.MetroButton9.PressedColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton9.Size = New System.Drawing.Size(195, 39)
        Me.MetroButton9.TabIndex = 8
        Me.MetroButton9.Text = "Eigende Seite Setzen"
        '
        'MetroButton8
        '
        Me.MetroButton8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroButton8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton8.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton8.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton8.DrawBorder = False
        Me.MetroButton8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton8.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MetroButton8.Location = New System.Drawing.Point(295, 304)
        Me.MetroButton8.Name = "MetroButton8"
        Me.MetroButton8.PressedColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton8.Size = New System.Drawing.Size(199, 39)
        Me.MetroButton8.TabIndex = 7
        Me.MetroButton8.Text = "Leere Seite"
        '
        'MetroButton7
        '
        Me.MetroButton7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroButton7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton7.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton7.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton7.DrawBorder = False
        Me.MetroButton7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton7.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MetroButton7.Location = New System.Drawing.Point(74, 304)
        Me.MetroButton7.Name = "MetroButton7"
        Me.MetroButton7.PressedColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton7.Size = New System.Drawing.Size(215, 39)
        Me.MetroButton7.TabIndex = 6
        Me.MetroButton7.Text = "Standardseite"
        '
        'MetroTextbox4
        '
        Me.MetroTextbox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroTextbox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox4.DefaultColor = System.Drawing.Color.White
        Me.MetroTextbox4.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroTextbox4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroTextbox4.HideSelection = False
        Me.MetroTextbox4.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox4.Location = New System.Drawing.Point(74, 245)
        Me.MetroTextbox4.Name = "MetroTextbox4"
        Me.MetroTextbox4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox4.Size = New System.Drawing.Size(621, 29)
        Me.MetroTextbox4.TabIndex = 5
        Me.MetroTextbox4.Text = "Speedie Speednet Startseite"
        '
        'MetroTextbox3
        '
        Me.MetroTextbox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroTextbox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox3.DefaultColor = System.Drawing.Color.White
        Me.MetroTextbox3.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroTextbox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroTextbox3.HideSelection = False
        Me.MetroTextbox3.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox3.Location = New System.Drawing.Point(74, 187)
        Me.MetroTextbox3.Name = "MetroTextbox3"
        Me.MetroTextbox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox3.Size = New System.Drawing.Size(621, 28)
        Me.MetroTextbox3.TabIndex = 4
        Me.MetroTextbox3.Text = "Speedie Speednet Startseite"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(71, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(377, 15)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Ändern sie hier die Seite, die beim Start von Speednet aufgerufen wird."
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(69, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 25)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Startseite"
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.MetroLabel34)
        Me.TabPage16.Controls.Add(Me.MetroLabel33)
        Me.TabPage16.Controls.Add(Me.MetroButton16)
        Me.TabPage16.Location = New System.Drawing.Point(4, 39)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(781, 506)
        Me.TabPage16.TabIndex = 3
        Me.TabPage16.Text = "Standardbrowser"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'MetroLabel34
        '
        Me.MetroLabel34.AutoSize = True
        Me.MetroLabel34.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroLabel34.Location = New System.Drawing.Point(27, 80)
        Me.MetroLabel34.Name = "MetroLabel34"
        Me.MetroLabel34.Size = New System.Drawing.Size(252, 15)
        Me.MetroLabel34.TabIndex = 2
        Me.MetroLabel34.Text = "Setzen sie Speednet als ihren Standardbrowser."
        '
        'MetroLabel33
        '
        Me.MetroLabel33.AutoSize = True
        Me.MetroLabel33.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel33.Location = New System.Drawing.Point(25, 27)
        Me.MetroLabel33.Name = "MetroLabel33"
        Me.MetroLabel33.Size = New System.Drawing.Size(265, 30)
        Me.MetroLabel33.TabIndex = 1
        Me.MetroLabel33.Text = "Standardbrowser setzen"
        '
        'MetroButton16
        '
        Me.MetroButton16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton16.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton16.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton16.DrawBorder = False
        Me.MetroButton16.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton16.ForeColor = System.Drawing.Color.White
        Me.MetroButton16.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton16.Location = New System.Drawing.Point(30, 125)
        Me.MetroButton16.Name = "MetroButton16"
        Me.MetroButton16.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton16.Size = New System.Drawing.Size(164, 39)
        Me.MetroButton16.TabIndex = 0
        Me.MetroButton16.Text = "Standardbrowser setzen"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.MetroLabel5)
        Me.TabPage2.Controls.Add(Me.PictureBox5)
        Me.TabPage2.Controls.Add(Me.MetroButton6)
        Me.TabPage2.Controls.Add(Me.MetroButton5)
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Controls.Add(Me.MetroLabel2)
        Me.TabPage2.Controls.Add(Me.MetroLabel1)
        Me.TabPage2.Location = New System.Drawing.Point(204, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(789, 548)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Suchen"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'MetroLabel5
        '
        Me.MetroLabel5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel5.Location = New System.Drawing.Point(121, 320)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(87, 30)
        Me.MetroLabel5.TabIndex = 9
        Me.MetroLabel5.Text = "Google"
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox5.Image = My.Resources.Resources.google3
        Me.PictureBox5.Location = New System.Drawing.Point(62, 313)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(42, 37)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 8
        Me.PictureBox5.TabStop = False
        '
        'MetroButton6
        '
        Me.MetroButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroButton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton6.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton6.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton6.DrawBorder = False
        Me.MetroButton6.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton6.ForeColor = System.Drawing.Color.White
        Me.MetroButton6.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton6.Location = New System.Drawing.Point(502, 492)
        Me.MetroButton6.Name = "MetroButton6"
        Me.MetroButton6.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton6.Size = New System.Drawing.Size(143, 38)
        Me.MetroButton6.TabIndex = 7
        Me.MetroButton6.Text = "Zurücksetzen"
        '
        'MetroButton5
        '
        Me.MetroButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroButton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton5.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton5.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton5.DrawBorder = False
        Me.MetroButton5.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton5.ForeColor = System.Drawing.Color.White
        Me.MetroButton5.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton5.Location = New System.Drawing.Point(649, 492)
        Me.MetroButton5.Name = "MetroButton5"
        Me.MetroButton5.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton5.Size = New System.Drawing.Size(134, 38)
        Me.MetroButton5.TabIndex = 6
        Me.MetroButton5.Text = "Übernehmen"
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Amazon ", "Bing", "Google", "Wikipedia", "Yahoo"})
        Me.ComboBox1.Location = New System.Drawing.Point(59, 266)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(526, 29)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 5
        Me.ComboBox1.Text = "Google"
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(59, 223)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(414, 30)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Hier können sie auswählem mit welcher Suchmaschine sie Standardmäßig in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Speednet suchen möchten."
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(56, 179)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(276, 32)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Standardsuchmaschine"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox2.Image = My.Resources.Resources.search1
        Me.PictureBox2.Location = New System.Drawing.Point(587, 38)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(192, 182)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'MetroLabel2
        '
        Me.MetroLabel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroLabel2.Location = New System.Drawing.Point(56, 124)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(317, 15)
        Me.MetroLabel2.TabIndex = 1
        Me.MetroLabel2.Text = "Hier können sie alle Einstellungen zur Websuche einstellen."
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel1.Location = New System.Drawing.Point(54, 79)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(201, 30)
        Me.MetroLabel1.TabIndex = 0
        Me.MetroLabel1.Text = "Sucheinstellungen"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.MetroTabControl4)
        Me.TabPage4.Location = New System.Drawing.Point(204, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(789, 548)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "Inhalt"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'MetroTabControl4
        '
        Me.MetroTabControl4.Alignment = System.Windows.Forms.TabAlignment.Top
        Me.MetroTabControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroTabControl4.AnimationSpeed = 80
        Me.MetroTabControl4.Appearance = System.Windows.Forms.Appearance.Normal
        Me.MetroTabControl4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTabControl4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.MetroTabControl4.Controls.Add(Me.TabPage10)
        Me.MetroTabControl4.Controls.Add(Me.TabPage11)
        Me.MetroTabControl4.Controls.Add(Me.TabPage12)
        Me.MetroTabControl4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroTabControl4.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroTabControl4.HeaderItemColor = System.Drawing.Color.White
        Me.MetroTabControl4.HotTrack = True
        Me.MetroTabControl4.HoverBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroTabControl4.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroTabControl4.ItemColor = System.Drawing.Color.White
        Me.MetroTabControl4.ItemForeColor = System.Drawing.Color.Black
        Me.MetroTabControl4.ItemSize = New System.Drawing.Size(180, 45)
        Me.MetroTabControl4.ItemTextAlign = System.Drawing.StringAlignment.Near
        Me.MetroTabControl4.Location = New System.Drawing.Point(0, 0)
        Me.MetroTabControl4.Multiline = True
        Me.MetroTabControl4.Name = "MetroTabControl4"
        Me.MetroTabControl4.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl4.SelectedForeColor = System.Drawing.Color.White
        Me.MetroTabControl4.SelectedIndex = 0
        Me.MetroTabControl4.SelectedItemColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl4.SelectedItemLineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl4.Size = New System.Drawing.Size(793, 552)
        Me.MetroTabControl4.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MetroTabControl4.TabContainerColor = System.Drawing.Color.White
        Me.MetroTabControl4.TabIndex = 7
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.PictureBox8)
        Me.TabPage10.Controls.Add(Me.Label23)
        Me.TabPage10.Controls.Add(Me.Label8)
        Me.TabPage10.Controls.Add(Me.Label9)
        Me.TabPage10.Location = New System.Drawing.Point(4, 49)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(785, 499)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "Inhalt und Daten - Startseite"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.PictureBox8.Image = My.Resources.Resources.Speedie_Speednet_1_Final
        Me.PictureBox8.Location = New System.Drawing.Point(332, 326)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(137, 151)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 5
        Me.PictureBox8.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(33, 117)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(671, 135)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = resources.GetString("Label23.Text")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(30, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(208, 32)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Inhalt und Daten"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(33, 78)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(378, 15)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Hier finden sie demnächst Einstellungen zum Webinhalt und zu Daten."
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.MetroButton1)
        Me.TabPage11.Controls.Add(Me.MetroButton13)
        Me.TabPage11.Controls.Add(Me.MetroLabel28)
        Me.TabPage11.Controls.Add(Me.MetroButton12)
        Me.TabPage11.Controls.Add(Me.ComboBox2)
        Me.TabPage11.Controls.Add(Me.Label31)
        Me.TabPage11.Controls.Add(Me.Label30)
        Me.TabPage11.Location = New System.Drawing.Point(4, 49)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(785, 499)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "UserAgent"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'MetroButton1
        '
        Me.MetroButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton1.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton1.DrawBorder = False
        Me.MetroButton1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton1.ForeColor = System.Drawing.Color.White
        Me.MetroButton1.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton1.Location = New System.Drawing.Point(382, 446)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton1.Size = New System.Drawing.Size(147, 35)
        Me.MetroButton1.TabIndex = 6
        Me.MetroButton1.Text = "Über die Useragenten"
        '
        'MetroButton13
        '
        Me.MetroButton13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroButton13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton13.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton13.DisabledColor = System.Drawing.Color.White
        Me.MetroButton13.DrawBorder = False
        Me.MetroButton13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton13.ForeColor = System.Drawing.Color.White
        Me.MetroButton13.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton13.Location = New System.Drawing.Point(535, 446)
        Me.MetroButton13.Name = "MetroButton13"
        Me.MetroButton13.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton13.Size = New System.Drawing.Size(116, 35)
        Me.MetroButton13.TabIndex = 5
        Me.MetroButton13.Text = "Zurücksetzen"
        '
        'MetroLabel28
        '
        Me.MetroLabel28.AutoSize = True
        Me.MetroLabel28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroLabel28.Location = New System.Drawing.Point(31, 242)
        Me.MetroLabel28.Name = "MetroLabel28"
        Me.MetroLabel28.Size = New System.Drawing.Size(620, 15)
        Me.MetroLabel28.TabIndex = 4
        Me.MetroLabel28.Text = "Achtung: Um diese Einstellung zu übernehmen müssen sie Speednet neu starten oder " &
    "einen neuen Tab öffnen."
        '
        'MetroButton12
        '
        Me.MetroButton12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroButton12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton12.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton12.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton12.DrawBorder = False
        Me.MetroButton12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton12.ForeColor = System.Drawing.Color.White
        Me.MetroButton12.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton12.Location = New System.Drawing.Point(654, 446)
        Me.MetroButton12.Name = "MetroButton12"
        Me.MetroButton12.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton12.Size = New System.Drawing.Size(125, 35)
        Me.MetroButton12.TabIndex = 3
        Me.MetroButton12.Text = "Übernehmen"
        '
        'ComboBox2
        '
        Me.ComboBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Firefox", "Google Chrome", "Internet Explorer", "Speedie Speednet (Standard)"})
        Me.ComboBox2.Location = New System.Drawing.Point(34, 168)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(602, 29)
        Me.ComboBox2.TabIndex = 2
        Me.ComboBox2.Text = "Speedie Speednet (Standard)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(31, 82)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(601, 30)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = resources.GetString("Label31.Text")
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.Location = New System.Drawing.Point(28, 34)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(142, 32)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "User Agent"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Label25)
        Me.TabPage12.Controls.Add(Me.PictureBox10)
        Me.TabPage12.Controls.Add(Me.Label29)
        Me.TabPage12.Controls.Add(Me.Label28)
        Me.TabPage12.Location = New System.Drawing.Point(4, 49)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(785, 499)
        Me.TabPage12.TabIndex = 2
        Me.TabPage12.Text = "Baustelle"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(615, 214)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(150, 15)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "Copyright: Dr. Erika Beispiel"
        '
        'PictureBox10
        '
        Me.PictureBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox10.Image = My.Resources.Resources.Baustellenschild
        Me.PictureBox10.Location = New System.Drawing.Point(597, 30)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(168, 143)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 7
        Me.PictureBox10.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(20, 128)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(482, 240)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = resources.GetString("Label29.Text")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(17, 30)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(397, 32)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "Was erwartet sie hier demnächst?"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.MetroTabControl5)
        Me.TabPage6.Location = New System.Drawing.Point(204, 4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(789, 548)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "Anpassen"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'MetroTabControl5
        '
        Me.MetroTabControl5.Alignment = System.Windows.Forms.TabAlignment.Top
        Me.MetroTabControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroTabControl5.AnimationSpeed = 80
        Me.MetroTabControl5.Appearance = System.Windows.Forms.Appearance.Normal
        Me.MetroTabControl5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTabControl5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.MetroTabControl5.Controls.Add(Me.TabPage13)
        Me.MetroTabControl5.Controls.Add(Me.TabPage14)
        Me.MetroTabControl5.Controls.Add(Me.TabPage15)
        Me.MetroTabControl5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroTabControl5.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroTabControl5.HeaderItemColor = System.Drawing.Color.White
        Me.MetroTabControl5.HotTrack = True
        Me.MetroTabControl5.HoverBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroTabControl5.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroTabControl5.ItemColor = System.Drawing.Color.White
        Me.MetroTabControl5.ItemForeColor = System.Drawing.Color.Black
        Me.MetroTabControl5.ItemSize = New System.Drawing.Size(160, 45)
        Me.MetroTabControl5.ItemTextAlign = System.Drawing.StringAlignment.Near
        Me.MetroTabControl5.Location = New System.Drawing.Point(0, -4)
        Me.MetroTabControl5.Multiline = True
        Me.MetroTabControl5.Name = "MetroTabControl5"
        Me.MetroTabControl5.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl5.SelectedForeColor = System.Drawing.Color.White
        Me.MetroTabControl5.SelectedIndex = 0
        Me.MetroTabControl5.SelectedItemColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl5.SelectedItemLineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl5.Size = New System.Drawing.Size(793, 546)
        Me.MetroTabControl5.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MetroTabControl5.TabContainerColor = System.Drawing.Color.Silver
        Me.MetroTabControl5.TabIndex = 6
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.MetroLabel29)
        Me.TabPage13.Controls.Add(Me.Label19)
        Me.TabPage13.Controls.Add(Me.PictureBox4)
        Me.TabPage13.Controls.Add(Me.Label20)
        Me.TabPage13.Location = New System.Drawing.Point(4, 49)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(785, 493)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = "Anpassen "
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'MetroLabel29
        '
        Me.MetroLabel29.AutoSize = True
        Me.MetroLabel29.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroLabel29.Location = New System.Drawing.Point(17, 115)
        Me.MetroLabel29.Name = "MetroLabel29"
        Me.MetroLabel29.Size = New System.Drawing.Size(559, 270)
        Me.MetroLabel29.TabIndex = 3
        Me.MetroLabel29.Text = resources.GetString("MetroLabel29.Text")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.Location = New System.Drawing.Point(25, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(139, 37)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Anpassen"
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = My.Resources.Resources.pinsel1
        Me.PictureBox4.Location = New System.Drawing.Point(583, 15)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(177, 180)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(29, 73)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(340, 15)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Hier können sie das Aussehen von Speedie Speednet Anpassen."
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.MetroLabel32)
        Me.TabPage14.Controls.Add(Me.MetroButton15)
        Me.TabPage14.Controls.Add(Me.MetroButton14)
        Me.TabPage14.Controls.Add(Me.Label34)
        Me.TabPage14.Controls.Add(Me.Label33)
        Me.TabPage14.Controls.Add(Me.PictureBox11)
        Me.TabPage14.Controls.Add(Me.Label32)
        Me.TabPage14.Controls.Add(Me.Label27)
        Me.TabPage14.Controls.Add(Me.Label24)
        Me.TabPage14.Location = New System.Drawing.Point(4, 49)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(785, 493)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "Speednetmenü"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'MetroLabel32
        '
        Me.MetroLabel32.AutoSize = True
        Me.MetroLabel32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroLabel32.Location = New System.Drawing.Point(44, 285)
        Me.MetroLabel32.Name = "MetroLabel32"
        Me.MetroLabel32.Size = New System.Drawing.Size(563, 15)
        Me.MetroLabel32.TabIndex = 14
        Me.MetroLabel32.Text = "Achtung: Damit diese Einstellung greift, müssen sie einen neuen Tab öffnen und de" &
    "n alten schließen."
        '
        'MetroButton15
        '
        Me.MetroButton15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton15.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton15.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton15.DrawBorder = False
        Me.MetroButton15.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton15.ForeColor = System.Drawing.Color.White
        Me.MetroButton15.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton15.Location = New System.Drawing.Point(165, 235)
        Me.MetroButton15.Name = "MetroButton15"
        Me.MetroButton15.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton15.Size = New System.Drawing.Size(118, 32)
        Me.MetroButton15.TabIndex = 13
        Me.MetroButton15.Text = "Zurücksetzen"
        '
        'MetroButton14
        '
        Me.MetroButton14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton14.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton14.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton14.DrawBorder = False
        Me.MetroButton14.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton14.ForeColor = System.Drawing.Color.White
        Me.MetroButton14.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton14.Location = New System.Drawing.Point(46, 235)
        Me.MetroButton14.Name = "MetroButton14"
        Me.MetroButton14.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton14.Size = New System.Drawing.Size(112, 32)
        Me.MetroButton14.TabIndex = 12
        Me.MetroButton14.Text = "Wählen"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(44, 200)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(355, 15)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "Hier können sie die Hintergrundfarbe des Speednetmenüs ändern."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.Location = New System.Drawing.Point(40, 156)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(217, 32)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "Hintergrundfarbe"
        '
        'PictureBox11
        '
        Me.PictureBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox11.Image = My.Resources.Resources.hamburger
        Me.PictureBox11.Location = New System.Drawing.Point(627, 25)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(130, 114)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 9
        Me.PictureBox11.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(44, 102)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(512, 15)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "Hier können sie das Speednetmenü anpassen und zum Beispiel eine Hintergrundfarbe " &
    "zu setzen."
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.Location = New System.Drawing.Point(39, 25)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(244, 45)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "Speednetmenü"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(167, 156)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(0, 15)
        Me.Label24.TabIndex = 6
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.PictureBox9)
        Me.TabPage15.Controls.Add(Me.MetroLabel31)
        Me.TabPage15.Controls.Add(Me.MetroLabel30)
        Me.TabPage15.Controls.Add(Me.Label26)
        Me.TabPage15.Location = New System.Drawing.Point(4, 49)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(785, 493)
        Me.TabPage15.TabIndex = 2
        Me.TabPage15.Text = "Baustelle"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.Image = My.Resources.Resources.Baustellenschild
        Me.PictureBox9.Location = New System.Drawing.Point(592, 18)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(182, 160)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 10
        Me.PictureBox9.TabStop = False
        '
        'MetroLabel31
        '
        Me.MetroLabel31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroLabel31.AutoSize = True
        Me.MetroLabel31.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroLabel31.Location = New System.Drawing.Point(607, 196)
        Me.MetroLabel31.Name = "MetroLabel31"
        Me.MetroLabel31.Size = New System.Drawing.Size(153, 15)
        Me.MetroLabel31.TabIndex = 9
        Me.MetroLabel31.Text = "Copyright: Dr.  Erika Beispiel"
        '
        'MetroLabel30
        '
        Me.MetroLabel30.AutoSize = True
        Me.MetroLabel30.Font = New System.Drawing.Font("Segoe UI", 26.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel30.Location = New System.Drawing.Point(53, 51)
        Me.MetroLabel30.Name = "MetroLabel30"
        Me.MetroLabel30.Size = New System.Drawing.Size(169, 47)
        Me.MetroLabel30.TabIndex = 8
        Me.MetroLabel30.Text = "Baustelle"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(58, 148)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(529, 195)
        Me.Label26.TabIndex = 7
        Me.Label26.Text = resources.GetString("Label26.Text")
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.MetroTabControl3)
        Me.TabPage7.Location = New System.Drawing.Point(204, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(789, 548)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "Informationen"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'MetroTabControl3
        '
        Me.MetroTabControl3.Alignment = System.Windows.Forms.TabAlignment.Top
        Me.MetroTabControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroTabControl3.AnimationSpeed = 60
        Me.MetroTabControl3.Appearance = System.Windows.Forms.Appearance.Normal
        Me.MetroTabControl3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTabControl3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.MetroTabControl3.Controls.Add(Me.TabPage8)
        Me.MetroTabControl3.Controls.Add(Me.TabPage9)
        Me.MetroTabControl3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroTabControl3.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.MetroTabControl3.HeaderItemColor = System.Drawing.Color.White
        Me.MetroTabControl3.HotTrack = True
        Me.MetroTabControl3.HoverBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroTabControl3.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroTabControl3.ItemColor = System.Drawing.Color.Silver
        Me.MetroTabControl3.ItemForeColor = System.Drawing.Color.Black
        Me.MetroTabControl3.ItemSize = New System.Drawing.Size(180, 45)
        Me.MetroTabControl3.ItemTextAlign = System.Drawing.StringAlignment.Near
        Me.MetroTabControl3.Location = New System.Drawing.Point(0, 0)
        Me.MetroTabControl3.Multiline = True
        Me.MetroTabControl3.Name = "MetroTabControl3"
        Me.MetroTabControl3.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl3.SelectedForeColor = System.Drawing.Color.White
        Me.MetroTabControl3.SelectedIndex = 0
        Me.MetroTabControl3.SelectedItemColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl3.SelectedItemLineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroTabControl3.Size = New System.Drawing.Size(793, 546)
        Me.MetroTabControl3.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MetroTabControl3.TabContainerColor = System.Drawing.Color.Silver
        Me.MetroTabControl3.TabIndex = 0
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.MetroLabel17)
        Me.TabPage8.Controls.Add(Me.MetroLabel16)
        Me.TabPage8.Controls.Add(Me.MetroLabel15)
        Me.TabPage8.Controls.Add(Me.MetroLabel14)
        Me.TabPage8.Controls.Add(Me.MetroLabel13)
        Me.TabPage8.Controls.Add(Me.MetroLabel12)
        Me.TabPage8.Controls.Add(Me.MetroLabel11)
        Me.TabPage8.Controls.Add(Me.MetroLabel10)
        Me.TabPage8.Controls.Add(Me.MetroLabel9)
        Me.TabPage8.Controls.Add(Me.MetroLabel8)
        Me.TabPage8.Controls.Add(Me.MetroLabel7)
        Me.TabPage8.Controls.Add(Me.MetroLabel6)
        Me.TabPage8.Controls.Add(Me.PictureBox6)
        Me.TabPage8.Controls.Add(Me.MetroButton4)
        Me.TabPage8.Controls.Add(Me.MetroLabel4)
        Me.TabPage8.Controls.Add(Me.MetroLabel3)
        Me.TabPage8.Controls.Add(Me.MetroButton2)
        Me.TabPage8.Location = New System.Drawing.Point(4, 49)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(785, 493)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Über Speednet"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'MetroLabel17
        '
        Me.MetroLabel17.AutoSize = True
        Me.MetroLabel17.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel17.Location = New System.Drawing.Point(388, 365)
        Me.MetroLabel17.Name = "MetroLabel17"
        Me.MetroLabel17.Size = New System.Drawing.Size(140, 13)
        Me.MetroLabel17.TabIndex = 16
        Me.MetroLabel17.Text = "Anwendungspfadangabe"
        '
        'MetroLabel16
        '
        Me.MetroLabel16.AutoSize = True
        Me.MetroLabel16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel16.Location = New System.Drawing.Point(26, 365)
        Me.MetroLabel16.Name = "MetroLabel16"
        Me.MetroLabel16.Size = New System.Drawing.Size(145, 15)
        Me.MetroLabel16.TabIndex = 15
        Me.MetroLabel16.Text = "Anwendungsverzeichnis:"
        '
        'MetroLabel15
        '
        Me.MetroLabel15.AutoSize = True
        Me.MetroLabel15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel15.Location = New System.Drawing.Point(388, 317)
        Me.MetroLabel15.Name = "MetroLabel15"
        Me.MetroLabel15.Size = New System.Drawing.Size(61, 15)
        Me.MetroLabel15.TabIndex = 14
        Me.MetroLabel15.Text = "Copyright"
        '
        'MetroLabel14
        '
        Me.MetroLabel14.AutoSize = True
        Me.MetroLabel14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel14.Location = New System.Drawing.Point(26, 317)
        Me.MetroLabel14.Name = "MetroLabel14"
        Me.MetroLabel14.Size = New System.Drawing.Size(64, 15)
        Me.MetroLabel14.TabIndex = 13
        Me.MetroLabel14.Text = "Copyright:"
        '
        'MetroLabel13
        '
        Me.MetroLabel13.AutoSize = True
        Me.MetroLabel13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel13.Location = New System.Drawing.Point(388, 267)
        Me.MetroLabel13.Name = "MetroLabel13"
        Me.MetroLabel13.Size = New System.Drawing.Size(113, 15)
        Me.MetroLabel13.TabIndex = 12
        Me.MetroLabel13.Text = "Herausgebername:"
        '
        'MetroLabel12
        '
        Me.MetroLabel12.AutoSize = True
        Me.MetroLabel12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel12.Location = New System.Drawing.Point(23, 267)
        Me.MetroLabel12.Name = "MetroLabel12"
        Me.MetroLabel12.Size = New System.Drawing.Size(82, 15)
        Me.MetroLabel12.TabIndex = 11
        Me.MetroLabel12.Text = "Herausgeber:"
        '
        'MetroLabel11
        '
        Me.MetroLabel11.AutoSize = True
        Me.MetroLabel11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel11.Location = New System.Drawing.Point(388, 220)
        Me.MetroLabel11.Name = "MetroLabel11"
        Me.MetroLabel11.Size = New System.Drawing.Size(83, 15)
        Me.MetroLabel11.TabIndex = 10
        Me.MetroLabel11.Text = "Buildnummer"
        '
        'MetroLabel10
        '
        Me.MetroLabel10.AutoSize = True
        Me.MetroLabel10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel10.Location = New System.Drawing.Point(23, 220)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(38, 15)
        Me.MetroLabel10.TabIndex = 9
        Me.MetroLabel10.Text = "Build:"
        '
        'MetroLabel9
        '
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel9.Location = New System.Drawing.Point(388, 182)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(101, 15)
        Me.MetroLabel9.TabIndex = 8
        Me.MetroLabel9.Text = "Versionsnummer"
        '
        'MetroLabel8
        '
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel8.Location = New System.Drawing.Point(23, 182)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(51, 15)
        Me.MetroLabel8.TabIndex = 7
        Me.MetroLabel8.Text = "Version:"
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel7.Location = New System.Drawing.Point(388, 141)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(109, 15)
        Me.MetroLabel7.TabIndex = 6
        Me.MetroLabel7.Text = "Speedie Speednet"
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel6.Location = New System.Drawing.Point(23, 141)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(43, 15)
        Me.MetroLabel6.TabIndex = 5
        Me.MetroLabel6.Text = "Name:"
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.Image = My.Resources.Resources.Speedie_1_Final_
        Me.PictureBox6.Location = New System.Drawing.Point(629, 10)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(149, 146)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 4
        Me.PictureBox6.TabStop = False
        '
        'MetroButton4
        '
        Me.MetroButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton4.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton4.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton4.DrawBorder = False
        Me.MetroButton4.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton4.ForeColor = System.Drawing.Color.White
        Me.MetroButton4.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton4.Location = New System.Drawing.Point(513, 452)
        Me.MetroButton4.Name = "MetroButton4"
        Me.MetroButton4.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton4.Size = New System.Drawing.Size(128, 35)
        Me.MetroButton4.TabIndex = 3
        Me.MetroButton4.Text = "Versionshinweise"
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel4.Location = New System.Drawing.Point(23, 77)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(351, 15)
        Me.MetroLabel4.TabIndex = 2
        Me.MetroLabel4.Text = "Hier finden sie Informationen über ihre Speednet-Installation."
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel3.Location = New System.Drawing.Point(21, 30)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(168, 30)
        Me.MetroLabel3.TabIndex = 1
        Me.MetroLabel3.Text = "Über Speednet"
        '
        'MetroButton2
        '
        Me.MetroButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton2.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton2.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton2.DrawBorder = False
        Me.MetroButton2.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton2.ForeColor = System.Drawing.Color.White
        Me.MetroButton2.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton2.Location = New System.Drawing.Point(647, 452)
        Me.MetroButton2.Name = "MetroButton2"
        Me.MetroButton2.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton2.Size = New System.Drawing.Size(131, 35)
        Me.MetroButton2.TabIndex = 0
        Me.MetroButton2.Text = "Über Speednet"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.MetroLabel27)
        Me.TabPage9.Controls.Add(Me.MetroLabel26)
        Me.TabPage9.Controls.Add(Me.MetroLabel25)
        Me.TabPage9.Controls.Add(Me.MetroLabel24)
        Me.TabPage9.Controls.Add(Me.MetroLabel23)
        Me.TabPage9.Controls.Add(Me.MetroLabel22)
        Me.TabPage9.Controls.Add(Me.MetroLabel21)
        Me.TabPage9.Controls.Add(Me.MetroLabel20)
        Me.TabPage9.Controls.Add(Me.MetroLabel19)
        Me.TabPage9.Controls.Add(Me.MetroLabel18)
        Me.TabPage9.Controls.Add(Me.PictureBox7)
        Me.TabPage9.Controls.Add(Me.Label18)
        Me.TabPage9.Controls.Add(Me.Label17)
        Me.TabPage9.Controls.Add(Me.MetroButton3)
        Me.TabPage9.Controls.Add(Me.Label16)
        Me.TabPage9.Controls.Add(Me.Label15)
        Me.TabPage9.Controls.Add(Me.Label14)
        Me.TabPage9.Controls.Add(Me.Label10)
        Me.TabPage9.Location = New System.Drawing.Point(4, 49)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(785, 493)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "Über ihr System"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'MetroLabel27
        '
        Me.MetroLabel27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroLabel27.AutoSize = True
        Me.MetroLabel27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel27.Location = New System.Drawing.Point(397, 330)
        Me.MetroLabel27.Name = "MetroLabel27"
        Me.MetroLabel27.Size = New System.Drawing.Size(43, 15)
        Me.MetroLabel27.TabIndex = 17
        Me.MetroLabel27.Text = "Größe"
        '
        'MetroLabel26
        '
        Me.MetroLabel26.AutoSize = True
        Me.MetroLabel26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel26.Location = New System.Drawing.Point(25, 330)
        Me.MetroLabel26.Name = "MetroLabel26"
        Me.MetroLabel26.Size = New System.Drawing.Size(206, 15)
        Me.MetroLabel26.TabIndex = 16
        Me.MetroLabel26.Text = "Größe des Arbeitsspeichers (in MB):"
        '
        'MetroLabel25
        '
        Me.MetroLabel25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroLabel25.AutoSize = True
        Me.MetroLabel25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel25.Location = New System.Drawing.Point(397, 371)
        Me.MetroLabel25.Name = "MetroLabel25"
        Me.MetroLabel25.Size = New System.Drawing.Size(43, 15)
        Me.MetroLabel25.TabIndex = 15
        Me.MetroLabel25.Text = "Größe"
        '
        'MetroLabel24
        '
        Me.MetroLabel24.AutoSize = True
        Me.MetroLabel24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel24.Location = New System.Drawing.Point(25, 371)
        Me.MetroLabel24.Name = "MetroLabel24"
        Me.MetroLabel24.Size = New System.Drawing.Size(263, 15)
        Me.MetroLabel24.TabIndex = 14
        Me.MetroLabel24.Text = "Größe des virtuellen Arbeitsspeichers (in MB):"
        '
        'MetroLabel23
        '
        Me.MetroLabel23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroLabel23.AutoSize = True
        Me.MetroLabel23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel23.Location = New System.Drawing.Point(397, 281)
        Me.MetroLabel23.Name = "MetroLabel23"
        Me.MetroLabel23.Size = New System.Drawing.Size(177, 15)
        Me.MetroLabel23.TabIndex = 13
        Me.MetroLabel23.Text = "Name des aktuellen Benutzers"
        '
        'MetroLabel22
        '
        Me.MetroLabel22.AutoSize = True
        Me.MetroLabel22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel22.Location = New System.Drawing.Point(25, 281)
        Me.MetroLabel22.Name = "MetroLabel22"
        Me.MetroLabel22.Size = New System.Drawing.Size(52, 15)
        Me.MetroLabel22.TabIndex = 12
        Me.MetroLabel22.Text = "Sie sind:"
        '
        'MetroLabel21
        '
        Me.MetroLabel21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroLabel21.AutoSize = True
        Me.MetroLabel21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel21.Location = New System.Drawing.Point(397, 234)
        Me.MetroLabel21.Name = "MetroLabel21"
        Me.MetroLabel21.Size = New System.Drawing.Size(86, 15)
        Me.MetroLabel21.TabIndex = 11
        Me.MetroLabel21.Text = "Name des PCS"
        '
        'MetroLabel20
        '
        Me.MetroLabel20.AutoSize = True
        Me.MetroLabel20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel20.Location = New System.Drawing.Point(25, 234)
        Me.MetroLabel20.Name = "MetroLabel20"
        Me.MetroLabel20.Size = New System.Drawing.Size(97, 15)
        Me.MetroLabel20.TabIndex = 10
        Me.MetroLabel20.Text = "Computername:"
        '
        'MetroLabel19
        '
        Me.MetroLabel19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroLabel19.AutoSize = True
        Me.MetroLabel19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel19.Location = New System.Drawing.Point(397, 187)
        Me.MetroLabel19.Name = "MetroLabel19"
        Me.MetroLabel19.Size = New System.Drawing.Size(49, 15)
        Me.MetroLabel19.TabIndex = 9
        Me.MetroLabel19.Text = "Ja/Nein"
        '
        'MetroLabel18
        '
        Me.MetroLabel18.AutoSize = True
        Me.MetroLabel18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MetroLabel18.Location = New System.Drawing.Point(25, 187)
        Me.MetroLabel18.Name = "MetroLabel18"
        Me.MetroLabel18.Size = New System.Drawing.Size(135, 15)
        Me.MetroLabel18.TabIndex = 8
        Me.MetroLabel18.Text = "64-bit Betriebssystem?"
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.Image = My.Resources.Resources.windows_logo
        Me.PictureBox7.Location = New System.Drawing.Point(639, 9)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(124, 122)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 7
        Me.PictureBox7.TabStop = False
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(397, 146)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(131, 15)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Serviece Pack/Version"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(25, 146)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 15)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Version:"
        '
        'MetroButton3
        '
        Me.MetroButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroButton3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroButton3.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton3.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroButton3.DrawBorder = False
        Me.MetroButton3.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MetroButton3.ForeColor = System.Drawing.Color.White
        Me.MetroButton3.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MetroButton3.Location = New System.Drawing.Point(654, 446)
        Me.MetroButton3.Name = "MetroButton3"
        Me.MetroButton3.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MetroButton3.Size = New System.Drawing.Size(124, 41)
        Me.MetroButton3.TabIndex = 4
        Me.MetroButton3.Text = "Über Windows"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(397, 116)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(130, 15)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Windows/Linux/Mac..."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(25, 116)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 15)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Betriebsystem:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(25, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(407, 15)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Hier finden sie Informationen über ihr Betriebsystem und so weitere Sachen."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(23, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(234, 30)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Systeminformationen"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Einstellungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(994, 639)
        Me.Controls.Add(Me.MetroTabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Einstellungen"
        Me.Text = "Standardsuchmaschine wählen"
        Me.MetroTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.MetroTabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.MetroTabControl4.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.MetroTabControl5.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.MetroTabControl3.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MetroTabControl1 As MetroSuite.MetroTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents MetroTabControl2 As MetroSuite.MetroTabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MetroButton11 As MetroSuite.MetroButton
    Friend WithEvents MetroButton10 As MetroSuite.MetroButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents MetroButton9 As MetroSuite.MetroButton
    Friend WithEvents MetroButton8 As MetroSuite.MetroButton
    Friend WithEvents MetroButton7 As MetroSuite.MetroButton
    Friend WithEvents MetroTextbox4 As MetroSuite.MetroTextbox
    Friend WithEvents MetroTextbox3 As MetroSuite.MetroTextbox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents MetroLabel5 As MetroSuite.MetroLabel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents MetroButton6 As MetroSuite.MetroButton
    Friend WithEvents MetroButton5 As MetroSuite.MetroButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents MetroLabel2 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel1 As MetroSuite.MetroLabel
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents MetroTabControl3 As MetroSuite.MetroTabControl
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents MetroLabel17 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel16 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel15 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel14 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel13 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel12 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel11 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel10 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel9 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel8 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel7 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel6 As MetroSuite.MetroLabel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents MetroButton4 As MetroSuite.MetroButton
    Friend WithEvents MetroLabel4 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel3 As MetroSuite.MetroLabel
    Friend WithEvents MetroButton2 As MetroSuite.MetroButton
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents MetroButton3 As MetroSuite.MetroButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
