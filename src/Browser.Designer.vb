Partial Class Browser
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Browser))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MetroButton17 = New MetroSuite.MetroButton()
        Me.MetroButton16 = New MetroSuite.MetroButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.MetroButton23 = New MetroSuite.MetroButton()
        Me.MetroButton22 = New MetroSuite.MetroButton()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.MetroButton21 = New MetroSuite.MetroButton()
        Me.MetroButton19 = New MetroSuite.MetroButton()
        Me.MetroLabel10 = New MetroSuite.MetroLabel()
        Me.MetroButton18 = New MetroSuite.MetroButton()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InNeuemTabÖffnenToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InNeuemFensterÖffnenToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImStandardbrowserÖffnenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LesezeichenLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlleLesezeichenÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.MetroLabel9 = New MetroSuite.MetroLabel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.MetroButton12 = New MetroSuite.MetroButton()
        Me.MetroButton11 = New MetroSuite.MetroButton()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.MetroButton6 = New MetroSuite.MetroButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.MetroButton20 = New MetroSuite.MetroButton()
        Me.MetroButton15 = New MetroSuite.MetroButton()
        Me.MetroButton13 = New MetroSuite.MetroButton()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ImSelbenFensterÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InNeuemTabÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InNeuemFensterÖffnenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlsLesezeichenSetzenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MetroLabel8 = New MetroSuite.MetroLabel()
        Me.MetroNavigationButton5 = New MetroSuite.MetroNavigationButton()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.MetroButton10 = New MetroSuite.MetroButton()
        Me.MetroButton9 = New MetroSuite.MetroButton()
        Me.MetroLabel7 = New MetroSuite.MetroLabel()
        Me.MetroLabel6 = New MetroSuite.MetroLabel()
        Me.MetroLabel5 = New MetroSuite.MetroLabel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.MetroButton8 = New MetroSuite.MetroButton()
        Me.MetroLabel4 = New MetroSuite.MetroLabel()
        Me.MetroButton7 = New MetroSuite.MetroButton()
        Me.MetroLabel3 = New MetroSuite.MetroLabel()
        Me.MetroLabel2 = New MetroSuite.MetroLabel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.MetroButton3 = New MetroSuite.MetroButton()
        Me.MetroButton5 = New MetroSuite.MetroButton()
        Me.MetroButton4 = New MetroSuite.MetroButton()
        Me.MetroButton1 = New MetroSuite.MetroButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MetroNavigationButton3 = New MetroSuite.MetroNavigationButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.MetroButton2 = New MetroSuite.MetroButton()
        Me.MetroLabel1 = New MetroSuite.MetroLabel()
        Me.MetroNavigationButton4 = New MetroSuite.MetroNavigationButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MetroButton14 = New MetroSuite.MetroButton()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MetroNavigationButton2 = New MetroSuite.MetroNavigationButton()
        Me.MetroNavigationButton1 = New MetroSuite.MetroNavigationButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GeckoWebBrowser1 = New Gecko.GeckoWebBrowser()
        Me.ContextMenuStrip5 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.KopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinfügenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AusschneidenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EineSeiteZurückToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EineSeteVorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeuLadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeitenquelltextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeiteneinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ImAktuellenTabÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InNeuemTabÖffnenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InNeuemFensterÖffnenToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImStandardbrowserÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InNeuenTabÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InNeuemFensterÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkKopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout
        Me.Panel10.SuspendLayout
        CType(Me.PictureBox10,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel12.SuspendLayout
        CType(Me.PictureBox12,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel11.SuspendLayout
        Me.ContextMenuStrip4.SuspendLayout
        CType(Me.PictureBox11,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel8.SuspendLayout
        CType(Me.PictureBox9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox5,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel5.SuspendLayout
        Me.Panel9.SuspendLayout
        Me.ContextMenuStrip2.SuspendLayout
        Me.Panel7.SuspendLayout
        CType(Me.PictureBox4,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel6.SuspendLayout
        CType(Me.PictureBox3,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel3.SuspendLayout
        Me.Panel4.SuspendLayout
        Me.Panel2.SuspendLayout
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.ContextMenuStrip5.SuspendLayout
        Me.ContextMenuStrip3.SuspendLayout
        Me.ContextMenuStrip1.SuspendLayout
        Me.SuspendLayout
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.Panel12)
        Me.Panel1.Controls.Add(Me.Panel11)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.MetroNavigationButton2)
        Me.Panel1.Controls.Add(Me.MetroNavigationButton1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.GeckoWebBrowser1)
        Me.Panel1.Name = "Panel1"
        '
        'Panel10
        '
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label5)
        Me.Panel10.Controls.Add(Me.MetroButton17)
        Me.Panel10.Controls.Add(Me.MetroButton16)
        Me.Panel10.Controls.Add(Me.Label7)
        Me.Panel10.Controls.Add(Me.Label6)
        Me.Panel10.Controls.Add(Me.Label4)
        Me.Panel10.Controls.Add(Me.PictureBox10)
        Me.Panel10.Name = "Panel10"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'MetroButton17
        '
        resources.ApplyResources(Me.MetroButton17, "MetroButton17")
        Me.MetroButton17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton17.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroButton17.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton17.DrawBorder = false
        Me.MetroButton17.ForeColor = System.Drawing.Color.White
        Me.MetroButton17.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton17.Name = "MetroButton17"
        Me.MetroButton17.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'MetroButton16
        '
        resources.ApplyResources(Me.MetroButton16, "MetroButton16")
        Me.MetroButton16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton16.DefaultColor = System.Drawing.Color.Gray
        Me.MetroButton16.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton16.DrawBorder = false
        Me.MetroButton16.ForeColor = System.Drawing.Color.White
        Me.MetroButton16.HoverColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.MetroButton16.Name = "MetroButton16"
        Me.MetroButton16.PressedColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = Global.Speednet.My.Resources.Resources.lesezeichen_gesetzt_neu__transparent
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabStop = false
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label9)
        Me.Panel12.Controls.Add(Me.Label8)
        Me.Panel12.Controls.Add(Me.PictureBox12)
        Me.Panel12.Controls.Add(Me.MetroButton23)
        Me.Panel12.Controls.Add(Me.MetroButton22)
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Name = "Panel12"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label8.Name = "Label8"
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = Global.Speednet.My.Resources.Resources.drucken
        resources.ApplyResources(Me.PictureBox12, "PictureBox12")
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.TabStop = false
        '
        'MetroButton23
        '
        resources.ApplyResources(Me.MetroButton23, "MetroButton23")
        Me.MetroButton23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton23.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroButton23.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton23.ForeColor = System.Drawing.Color.White
        Me.MetroButton23.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton23.Name = "MetroButton23"
        Me.MetroButton23.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'MetroButton22
        '
        resources.ApplyResources(Me.MetroButton22, "MetroButton22")
        Me.MetroButton22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton22.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.MetroButton22.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton22.DrawBorder = false
        Me.MetroButton22.ForeColor = System.Drawing.Color.Blue
        Me.MetroButton22.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton22.Name = "MetroButton22"
        Me.MetroButton22.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'Panel11
        '
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.MetroButton21)
        Me.Panel11.Controls.Add(Me.MetroButton19)
        Me.Panel11.Controls.Add(Me.MetroLabel10)
        Me.Panel11.Controls.Add(Me.MetroButton18)
        Me.Panel11.Controls.Add(Me.ListBox2)
        Me.Panel11.Controls.Add(Me.PictureBox11)
        Me.Panel11.Controls.Add(Me.MetroLabel9)
        Me.Panel11.Name = "Panel11"
        '
        'MetroButton21
        '
        resources.ApplyResources(Me.MetroButton21, "MetroButton21")
        Me.MetroButton21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton21.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroButton21.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton21.DrawBorder = false
        Me.MetroButton21.ForeColor = System.Drawing.Color.White
        Me.MetroButton21.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton21.Name = "MetroButton21"
        Me.MetroButton21.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'MetroButton19
        '
        resources.ApplyResources(Me.MetroButton19, "MetroButton19")
        Me.MetroButton19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton19.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroButton19.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton19.DrawBorder = false
        Me.MetroButton19.ForeColor = System.Drawing.Color.White
        Me.MetroButton19.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton19.Name = "MetroButton19"
        Me.MetroButton19.PressedColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'MetroLabel10
        '
        resources.ApplyResources(Me.MetroLabel10, "MetroLabel10")
        Me.MetroLabel10.Name = "MetroLabel10"
        '
        'MetroButton18
        '
        resources.ApplyResources(Me.MetroButton18, "MetroButton18")
        Me.MetroButton18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton18.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroButton18.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton18.DrawBorder = false
        Me.MetroButton18.ForeColor = System.Drawing.Color.White
        Me.MetroButton18.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton18.Name = "MetroButton18"
        Me.MetroButton18.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'ListBox2
        '
        Me.ListBox2.ContextMenuStrip = Me.ContextMenuStrip4
        resources.ApplyResources(Me.ListBox2, "ListBox2")
        Me.ListBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ListBox2.FormattingEnabled = true
        Me.ListBox2.Name = "ListBox2"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InNeuemTabÖffnenToolStripMenuItem2, Me.InNeuemFensterÖffnenToolStripMenuItem3, Me.ImStandardbrowserÖffnenToolStripMenuItem1, Me.LesezeichenLöschenToolStripMenuItem, Me.AlleLesezeichenÖffnenToolStripMenuItem})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip4"
        resources.ApplyResources(Me.ContextMenuStrip4, "ContextMenuStrip4")
        '
        'InNeuemTabÖffnenToolStripMenuItem2
        '
        Me.InNeuemTabÖffnenToolStripMenuItem2.Name = "InNeuemTabÖffnenToolStripMenuItem2"
        resources.ApplyResources(Me.InNeuemTabÖffnenToolStripMenuItem2, "InNeuemTabÖffnenToolStripMenuItem2")
        '
        'InNeuemFensterÖffnenToolStripMenuItem3
        '
        Me.InNeuemFensterÖffnenToolStripMenuItem3.Name = "InNeuemFensterÖffnenToolStripMenuItem3"
        resources.ApplyResources(Me.InNeuemFensterÖffnenToolStripMenuItem3, "InNeuemFensterÖffnenToolStripMenuItem3")
        '
        'ImStandardbrowserÖffnenToolStripMenuItem1
        '
        Me.ImStandardbrowserÖffnenToolStripMenuItem1.Name = "ImStandardbrowserÖffnenToolStripMenuItem1"
        resources.ApplyResources(Me.ImStandardbrowserÖffnenToolStripMenuItem1, "ImStandardbrowserÖffnenToolStripMenuItem1")
        '
        'LesezeichenLöschenToolStripMenuItem
        '
        Me.LesezeichenLöschenToolStripMenuItem.Name = "LesezeichenLöschenToolStripMenuItem"
        resources.ApplyResources(Me.LesezeichenLöschenToolStripMenuItem, "LesezeichenLöschenToolStripMenuItem")
        '
        'AlleLesezeichenÖffnenToolStripMenuItem
        '
        Me.AlleLesezeichenÖffnenToolStripMenuItem.Name = "AlleLesezeichenÖffnenToolStripMenuItem"
        resources.ApplyResources(Me.AlleLesezeichenÖffnenToolStripMenuItem, "AlleLesezeichenÖffnenToolStripMenuItem")
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = Global.Speednet.My.Resources.Resources.lesezeichen_gesetzt_neu__transparent
        resources.ApplyResources(Me.PictureBox11, "PictureBox11")
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.TabStop = false
        '
        'MetroLabel9
        '
        resources.ApplyResources(Me.MetroLabel9, "MetroLabel9")
        Me.MetroLabel9.Name = "MetroLabel9"
        '
        'Panel8
        '
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.MetroButton12)
        Me.Panel8.Controls.Add(Me.MetroButton11)
        Me.Panel8.Controls.Add(Me.PictureBox9)
        Me.Panel8.Controls.Add(Me.PictureBox8)
        Me.Panel8.Controls.Add(Me.PictureBox7)
        Me.Panel8.Controls.Add(Me.PictureBox6)
        Me.Panel8.Controls.Add(Me.PictureBox5)
        Me.Panel8.Name = "Panel8"
        '
        'MetroButton12
        '
        resources.ApplyResources(Me.MetroButton12, "MetroButton12")
        Me.MetroButton12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton12.DefaultColor = System.Drawing.Color.Red
        Me.MetroButton12.DisabledColor = System.Drawing.Color.Silver
        Me.MetroButton12.DrawBorder = false
        Me.MetroButton12.ForeColor = System.Drawing.Color.White
        Me.MetroButton12.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton12.Name = "MetroButton12"
        Me.MetroButton12.PressedColor = System.Drawing.Color.Maroon
        '
        'MetroButton11
        '
        resources.ApplyResources(Me.MetroButton11, "MetroButton11")
        Me.MetroButton11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton11.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroButton11.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton11.DrawBorder = false
        Me.MetroButton11.ForeColor = System.Drawing.Color.White
        Me.MetroButton11.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton11.Name = "MetroButton11"
        Me.MetroButton11.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = Global.Speednet.My.Resources.Resources.yahoo
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = false
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = Global.Speednet.My.Resources.Resources.wikipedia
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = false
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = Global.Speednet.My.Resources.Resources.amazon
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = false
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = Global.Speednet.My.Resources.Resources.bing
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = false
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = Global.Speednet.My.Resources.Resources.google3
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = false
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.MetroButton6)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.MonthCalendar1)
        Me.Panel5.Name = "Panel5"
        '
        'MetroButton6
        '
        resources.ApplyResources(Me.MetroButton6, "MetroButton6")
        Me.MetroButton6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton6.DefaultColor = System.Drawing.Color.White
        Me.MetroButton6.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton6.DrawBorder = false
        Me.MetroButton6.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton6.Name = "MetroButton6"
        Me.MetroButton6.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'MonthCalendar1
        '
        resources.ApplyResources(Me.MonthCalendar1, "MonthCalendar1")
        Me.MonthCalendar1.Name = "MonthCalendar1"
        '
        'Panel9
        '
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.MetroButton20)
        Me.Panel9.Controls.Add(Me.MetroButton15)
        Me.Panel9.Controls.Add(Me.MetroButton13)
        Me.Panel9.Controls.Add(Me.ListBox1)
        Me.Panel9.Controls.Add(Me.MetroLabel8)
        Me.Panel9.Controls.Add(Me.MetroNavigationButton5)
        Me.Panel9.Name = "Panel9"
        '
        'MetroButton20
        '
        resources.ApplyResources(Me.MetroButton20, "MetroButton20")
        Me.MetroButton20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton20.DefaultColor = System.Drawing.Color.White
        Me.MetroButton20.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton20.DrawBorder = false
        Me.MetroButton20.ForeColor = System.Drawing.Color.Black
        Me.MetroButton20.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton20.Name = "MetroButton20"
        Me.MetroButton20.PressedColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'MetroButton15
        '
        resources.ApplyResources(Me.MetroButton15, "MetroButton15")
        Me.MetroButton15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton15.DefaultColor = System.Drawing.Color.White
        Me.MetroButton15.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton15.DrawBorder = false
        Me.MetroButton15.ForeColor = System.Drawing.Color.Black
        Me.MetroButton15.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton15.Name = "MetroButton15"
        Me.MetroButton15.PressedColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'MetroButton13
        '
        resources.ApplyResources(Me.MetroButton13, "MetroButton13")
        Me.MetroButton13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton13.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroButton13.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton13.DrawBorder = false
        Me.MetroButton13.ForeColor = System.Drawing.Color.White
        Me.MetroButton13.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton13.Name = "MetroButton13"
        Me.MetroButton13.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.White
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.ContextMenuStrip = Me.ContextMenuStrip2
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.ListBox1.FormattingEnabled = true
        Me.ListBox1.Name = "ListBox1"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImSelbenFensterÖffnenToolStripMenuItem, Me.InNeuemTabÖffnenToolStripMenuItem, Me.InNeuemFensterÖffnenToolStripMenuItem1, Me.LöschenToolStripMenuItem, Me.AlsLesezeichenSetzenToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        resources.ApplyResources(Me.ContextMenuStrip2, "ContextMenuStrip2")
        '
        'ImSelbenFensterÖffnenToolStripMenuItem
        '
        Me.ImSelbenFensterÖffnenToolStripMenuItem.Name = "ImSelbenFensterÖffnenToolStripMenuItem"
        resources.ApplyResources(Me.ImSelbenFensterÖffnenToolStripMenuItem, "ImSelbenFensterÖffnenToolStripMenuItem")
        '
        'InNeuemTabÖffnenToolStripMenuItem
        '
        Me.InNeuemTabÖffnenToolStripMenuItem.Name = "InNeuemTabÖffnenToolStripMenuItem"
        resources.ApplyResources(Me.InNeuemTabÖffnenToolStripMenuItem, "InNeuemTabÖffnenToolStripMenuItem")
        '
        'InNeuemFensterÖffnenToolStripMenuItem1
        '
        Me.InNeuemFensterÖffnenToolStripMenuItem1.Name = "InNeuemFensterÖffnenToolStripMenuItem1"
        resources.ApplyResources(Me.InNeuemFensterÖffnenToolStripMenuItem1, "InNeuemFensterÖffnenToolStripMenuItem1")
        '
        'LöschenToolStripMenuItem
        '
        Me.LöschenToolStripMenuItem.Name = "LöschenToolStripMenuItem"
        resources.ApplyResources(Me.LöschenToolStripMenuItem, "LöschenToolStripMenuItem")
        '
        'AlsLesezeichenSetzenToolStripMenuItem
        '
        Me.AlsLesezeichenSetzenToolStripMenuItem.Name = "AlsLesezeichenSetzenToolStripMenuItem"
        resources.ApplyResources(Me.AlsLesezeichenSetzenToolStripMenuItem, "AlsLesezeichenSetzenToolStripMenuItem")
        '
        'MetroLabel8
        '
        resources.ApplyResources(Me.MetroLabel8, "MetroLabel8")
        Me.MetroLabel8.Name = "MetroLabel8"
        '
        'MetroNavigationButton5
        '
        Me.MetroNavigationButton5.ArrowColor = System.Drawing.Color.White
        Me.MetroNavigationButton5.ArrowHoverColor = System.Drawing.Color.White
        Me.MetroNavigationButton5.ArrowPressedColor = System.Drawing.Color.White
        resources.ApplyResources(Me.MetroNavigationButton5, "MetroNavigationButton5")
        Me.MetroNavigationButton5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton5.BorderHoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroNavigationButton5.BorderPressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton5.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton5.DisabledArrowColor = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(200,Byte),Integer), CType(CType(200,Byte),Integer))
        Me.MetroNavigationButton5.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroNavigationButton5.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroNavigationButton5.Name = "MetroNavigationButton5"
        Me.MetroNavigationButton5.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.MetroButton10)
        Me.Panel7.Controls.Add(Me.MetroButton9)
        Me.Panel7.Controls.Add(Me.MetroLabel7)
        Me.Panel7.Controls.Add(Me.MetroLabel6)
        Me.Panel7.Controls.Add(Me.MetroLabel5)
        Me.Panel7.Controls.Add(Me.PictureBox4)
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Name = "Panel7"
        '
        'MetroButton10
        '
        resources.ApplyResources(Me.MetroButton10, "MetroButton10")
        Me.MetroButton10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton10.DefaultColor = System.Drawing.Color.Green
        Me.MetroButton10.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton10.DrawBorder = false
        Me.MetroButton10.ForeColor = System.Drawing.Color.White
        Me.MetroButton10.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroButton10.Name = "MetroButton10"
        Me.MetroButton10.PressedColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'MetroButton9
        '
        resources.ApplyResources(Me.MetroButton9, "MetroButton9")
        Me.MetroButton9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton9.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroButton9.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton9.DrawBorder = false
        Me.MetroButton9.ForeColor = System.Drawing.Color.White
        Me.MetroButton9.HoverColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.MetroButton9.Name = "MetroButton9"
        Me.MetroButton9.PressedColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'MetroLabel7
        '
        resources.ApplyResources(Me.MetroLabel7, "MetroLabel7")
        Me.MetroLabel7.Name = "MetroLabel7"
        '
        'MetroLabel6
        '
        resources.ApplyResources(Me.MetroLabel6, "MetroLabel6")
        Me.MetroLabel6.ForeColor = System.Drawing.Color.Green
        Me.MetroLabel6.Name = "MetroLabel6"
        '
        'MetroLabel5
        '
        resources.ApplyResources(Me.MetroLabel5, "MetroLabel5")
        Me.MetroLabel5.ForeColor = System.Drawing.Color.Green
        Me.MetroLabel5.Name = "MetroLabel5"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.Speednet.My.Resources.Resources.speednet_sicher
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = false
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.MetroButton8)
        Me.Panel6.Controls.Add(Me.MetroLabel4)
        Me.Panel6.Controls.Add(Me.MetroButton7)
        Me.Panel6.Controls.Add(Me.MetroLabel3)
        Me.Panel6.Controls.Add(Me.MetroLabel2)
        Me.Panel6.Controls.Add(Me.PictureBox3)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'MetroButton8
        '
        resources.ApplyResources(Me.MetroButton8, "MetroButton8")
        Me.MetroButton8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton8.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroButton8.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton8.DrawBorder = false
        Me.MetroButton8.ForeColor = System.Drawing.Color.White
        Me.MetroButton8.HoverColor = System.Drawing.Color.Red
        Me.MetroButton8.Name = "MetroButton8"
        Me.MetroButton8.PressedColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'MetroLabel4
        '
        resources.ApplyResources(Me.MetroLabel4, "MetroLabel4")
        Me.MetroLabel4.Name = "MetroLabel4"
        '
        'MetroButton7
        '
        resources.ApplyResources(Me.MetroButton7, "MetroButton7")
        Me.MetroButton7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton7.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton7.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton7.DrawBorder = false
        Me.MetroButton7.ForeColor = System.Drawing.Color.White
        Me.MetroButton7.HoverColor = System.Drawing.Color.Red
        Me.MetroButton7.Name = "MetroButton7"
        Me.MetroButton7.PressedColor = System.Drawing.Color.Maroon
        '
        'MetroLabel3
        '
        resources.ApplyResources(Me.MetroLabel3, "MetroLabel3")
        Me.MetroLabel3.ForeColor = System.Drawing.Color.Red
        Me.MetroLabel3.Name = "MetroLabel3"
        '
        'MetroLabel2
        '
        resources.ApplyResources(Me.MetroLabel2, "MetroLabel2")
        Me.MetroLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroLabel2.Name = "MetroLabel2"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.Speednet.My.Resources.Resources.achtung
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = false
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.BackgroundImage = Global.Speednet.My.Resources.Resources.achtung
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.Name = "Button3"
        Me.ToolTip1.SetToolTip(Me.Button3, resources.GetString("Button3.ToolTip"))
        Me.Button3.UseVisualStyleBackColor = false
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.MetroButton3)
        Me.Panel3.Controls.Add(Me.MetroButton5)
        Me.Panel3.Controls.Add(Me.MetroButton4)
        Me.Panel3.Controls.Add(Me.MetroButton1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.MetroNavigationButton3)
        Me.Panel3.Name = "Panel3"
        '
        'MetroButton3
        '
        resources.ApplyResources(Me.MetroButton3, "MetroButton3")
        Me.MetroButton3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton3.DefaultColor = System.Drawing.Color.White
        Me.MetroButton3.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton3.DrawBorder = false
        Me.MetroButton3.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton3.Name = "MetroButton3"
        Me.MetroButton3.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'MetroButton5
        '
        resources.ApplyResources(Me.MetroButton5, "MetroButton5")
        Me.MetroButton5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton5.DefaultColor = System.Drawing.Color.White
        Me.MetroButton5.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton5.DrawBorder = false
        Me.MetroButton5.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton5.Name = "MetroButton5"
        Me.MetroButton5.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'MetroButton4
        '
        resources.ApplyResources(Me.MetroButton4, "MetroButton4")
        Me.MetroButton4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton4.DefaultColor = System.Drawing.Color.White
        Me.MetroButton4.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton4.DrawBorder = false
        Me.MetroButton4.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton4.Name = "MetroButton4"
        Me.MetroButton4.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'MetroButton1
        '
        resources.ApplyResources(Me.MetroButton1, "MetroButton1")
        Me.MetroButton1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton1.DefaultColor = System.Drawing.Color.White
        Me.MetroButton1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton1.DrawBorder = false
        Me.MetroButton1.ForeColor = System.Drawing.Color.Black
        Me.MetroButton1.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'MetroNavigationButton3
        '
        Me.MetroNavigationButton3.ArrowColor = System.Drawing.Color.White
        Me.MetroNavigationButton3.ArrowHoverColor = System.Drawing.Color.White
        Me.MetroNavigationButton3.ArrowPressedColor = System.Drawing.Color.White
        Me.MetroNavigationButton3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.MetroNavigationButton3, "MetroNavigationButton3")
        Me.MetroNavigationButton3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton3.BorderHoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroNavigationButton3.BorderPressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton3.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton3.DisabledArrowColor = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(200,Byte),Integer), CType(CType(200,Byte),Integer))
        Me.MetroNavigationButton3.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroNavigationButton3.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroNavigationButton3.Name = "MetroNavigationButton3"
        Me.MetroNavigationButton3.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'Panel4
        '
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.MetroButton2)
        Me.Panel4.Controls.Add(Me.MetroLabel1)
        Me.Panel4.Controls.Add(Me.MetroNavigationButton4)
        Me.Panel4.Name = "Panel4"
        '
        'MetroButton2
        '
        resources.ApplyResources(Me.MetroButton2, "MetroButton2")
        Me.MetroButton2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton2.DefaultColor = System.Drawing.Color.White
        Me.MetroButton2.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton2.DrawBorder = false
        Me.MetroButton2.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton2.Name = "MetroButton2"
        Me.MetroButton2.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'MetroLabel1
        '
        resources.ApplyResources(Me.MetroLabel1, "MetroLabel1")
        Me.MetroLabel1.Name = "MetroLabel1"
        '
        'MetroNavigationButton4
        '
        Me.MetroNavigationButton4.ArrowColor = System.Drawing.Color.White
        Me.MetroNavigationButton4.ArrowHoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroNavigationButton4.ArrowPressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        resources.ApplyResources(Me.MetroNavigationButton4, "MetroNavigationButton4")
        Me.MetroNavigationButton4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton4.BorderHoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroNavigationButton4.BorderPressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton4.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton4.DisabledArrowColor = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(200,Byte),Integer), CType(CType(200,Byte),Integer))
        Me.MetroNavigationButton4.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroNavigationButton4.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroNavigationButton4.Name = "MetroNavigationButton4"
        Me.MetroNavigationButton4.PressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.MetroButton14)
        Me.Panel2.Controls.Add(Me.Button20)
        Me.Panel2.Controls.Add(Me.Button19)
        Me.Panel2.Controls.Add(Me.Button18)
        Me.Panel2.Controls.Add(Me.Button17)
        Me.Panel2.Controls.Add(Me.Button13)
        Me.Panel2.Controls.Add(Me.Button16)
        Me.Panel2.Controls.Add(Me.Button15)
        Me.Panel2.Controls.Add(Me.Button14)
        Me.Panel2.Controls.Add(Me.Button12)
        Me.Panel2.Controls.Add(Me.Button11)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Name = "Panel2"
        '
        'MetroButton14
        '
        resources.ApplyResources(Me.MetroButton14, "MetroButton14")
        Me.MetroButton14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer), CType(CType(98,Byte),Integer))
        Me.MetroButton14.DefaultColor = System.Drawing.Color.DarkRed
        Me.MetroButton14.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroButton14.DrawBorder = false
        Me.MetroButton14.ForeColor = System.Drawing.Color.White
        Me.MetroButton14.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.MetroButton14.Name = "MetroButton14"
        Me.MetroButton14.PressedColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Transparent
        Me.Button20.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Button20, "Button20")
        Me.Button20.Image = Global.Speednet.My.Resources.Resources.dev
        Me.Button20.Name = "Button20"
        Me.Button20.UseVisualStyleBackColor = false
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Transparent
        Me.Button19.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Button19, "Button19")
        Me.Button19.Image = Global.Speednet.My.Resources.Resources.aboutspeednet
        Me.Button19.Name = "Button19"
        Me.Button19.UseVisualStyleBackColor = false
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Transparent
        Me.Button18.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Button18, "Button18")
        Me.Button18.Name = "Button18"
        Me.Button18.UseVisualStyleBackColor = false
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Button17, "Button17")
        Me.Button17.Name = "Button17"
        Me.Button17.UseVisualStyleBackColor = false
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.Name = "Button13"
        Me.Button13.UseVisualStyleBackColor = false
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Button16, "Button16")
        Me.Button16.Image = Global.Speednet.My.Resources.Resources.chronik
        Me.Button16.Name = "Button16"
        Me.Button16.UseVisualStyleBackColor = false
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Transparent
        Me.Button15.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Button15, "Button15")
        Me.Button15.Image = Global.Speednet.My.Resources.Resources.preferences
        Me.Button15.Name = "Button15"
        Me.Button15.UseVisualStyleBackColor = false
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Transparent
        Me.Button14.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Button14, "Button14")
        Me.Button14.Image = Global.Speednet.My.Resources.Resources.drucken
        Me.Button14.Name = "Button14"
        Me.Button14.UseVisualStyleBackColor = false
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Transparent
        Me.Button12.FlatAppearance.BorderSize = 0
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.Image = Global.Speednet.My.Resources.Resources.öffnennew
        Me.Button12.Name = "Button12"
        Me.Button12.UseVisualStyleBackColor = false
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Button11, "Button11")
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.Name = "Button11"
        Me.Button11.UseVisualStyleBackColor = false
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = false
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label1.Name = "Label1"
        Me.Label1.UseCompatibleTextRendering = true
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = false
        '
        'Button10
        '
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.BackColor = System.Drawing.Color.Transparent
        Me.Button10.BackgroundImage = Global.Speednet.My.Resources.Resources.hamburgericon
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.Name = "Button10"
        Me.ToolTip1.SetToolTip(Me.Button10, resources.GetString("Button10.ToolTip"))
        Me.Button10.UseVisualStyleBackColor = false
        '
        'Button9
        '
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.BackgroundImage = Global.Speednet.My.Resources.Resources.calender
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.Name = "Button9"
        Me.ToolTip1.SetToolTip(Me.Button9, resources.GetString("Button9.ToolTip"))
        Me.Button9.UseVisualStyleBackColor = false
        '
        'Button8
        '
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.BackColor = System.Drawing.Color.Transparent
        Me.Button8.BackgroundImage = Global.Speednet.My.Resources.Resources.wnloadsymbol_speednet_8
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.Name = "Button8"
        Me.ToolTip1.SetToolTip(Me.Button8, resources.GetString("Button8.ToolTip"))
        Me.Button8.UseVisualStyleBackColor = false
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.AutoEllipsis = true
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.BackgroundImage = Global.Speednet.My.Resources.Resources.lesezeichen
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.Name = "Button7"
        Me.ToolTip1.SetToolTip(Me.Button7, resources.GetString("Button7.ToolTip"))
        Me.Button7.UseCompatibleTextRendering = true
        Me.Button7.UseVisualStyleBackColor = false
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.Name = "Button6"
        Me.ToolTip1.SetToolTip(Me.Button6, resources.GetString("Button6.ToolTip"))
        Me.Button6.UseVisualStyleBackColor = false
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.Name = "Button5"
        Me.ToolTip1.SetToolTip(Me.Button5, resources.GetString("Button5.ToolTip"))
        Me.Button5.UseVisualStyleBackColor = false
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.BackgroundImage = Global.Speednet.My.Resources.Resources.google3
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.Name = "Button4"
        Me.ToolTip1.SetToolTip(Me.Button4, resources.GetString("Button4.ToolTip"))
        Me.Button4.UseVisualStyleBackColor = false
        '
        'MetroNavigationButton2
        '
        Me.MetroNavigationButton2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton2.ArrowDirection = System.Windows.Forms.ArrowDirection.Right
        Me.MetroNavigationButton2.ArrowHoverColor = System.Drawing.Color.White
        Me.MetroNavigationButton2.ArrowPressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        resources.ApplyResources(Me.MetroNavigationButton2, "MetroNavigationButton2")
        Me.MetroNavigationButton2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton2.BorderHoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton2.BorderPressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton2.DefaultColor = System.Drawing.Color.White
        Me.MetroNavigationButton2.DisabledArrowColor = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(200,Byte),Integer), CType(CType(200,Byte),Integer))
        Me.MetroNavigationButton2.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroNavigationButton2.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton2.Name = "MetroNavigationButton2"
        Me.MetroNavigationButton2.PressedColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.ToolTip1.SetToolTip(Me.MetroNavigationButton2, resources.GetString("MetroNavigationButton2.ToolTip"))
        '
        'MetroNavigationButton1
        '
        Me.MetroNavigationButton1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton1.ArrowHoverColor = System.Drawing.Color.White
        Me.MetroNavigationButton1.ArrowPressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        resources.ApplyResources(Me.MetroNavigationButton1, "MetroNavigationButton1")
        Me.MetroNavigationButton1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton1.BorderHoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton1.BorderPressedColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton1.DefaultColor = System.Drawing.Color.White
        Me.MetroNavigationButton1.DisabledArrowColor = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(200,Byte),Integer), CType(CType(200,Byte),Integer))
        Me.MetroNavigationButton1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(250,Byte),Integer))
        Me.MetroNavigationButton1.HoverColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.MetroNavigationButton1.Name = "MetroNavigationButton1"
        Me.MetroNavigationButton1.PressedColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.ToolTip1.SetToolTip(Me.MetroNavigationButton1, resources.GetString("MetroNavigationButton1.ToolTip"))
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.Name = "Button1"
        Me.ToolTip1.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = false
        '
        'ComboBox2
        '
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.FormattingEnabled = true
        Me.ComboBox2.Name = "ComboBox2"
        Me.ToolTip1.SetToolTip(Me.ComboBox2, resources.GetString("ComboBox2.ToolTip"))
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.Name = "Button2"
        Me.ToolTip1.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
        Me.Button2.UseVisualStyleBackColor = false
        '
        'ComboBox1
        '
        Me.ComboBox1.AllowDrop = true
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ComboBox1.FormattingEnabled = true
        Me.ComboBox1.Name = "ComboBox1"
        Me.ToolTip1.SetToolTip(Me.ComboBox1, resources.GetString("ComboBox1.ToolTip"))
        '
        'GeckoWebBrowser1
        '
        resources.ApplyResources(Me.GeckoWebBrowser1, "GeckoWebBrowser1")
        Me.GeckoWebBrowser1.ContextMenuStrip = Me.ContextMenuStrip5
        Me.GeckoWebBrowser1.FrameEventsPropagateToMainWindow = true
        Me.GeckoWebBrowser1.Name = "GeckoWebBrowser1"
        Me.GeckoWebBrowser1.UseHttpActivityObserver = true
        '
        'ContextMenuStrip5
        '
        Me.ContextMenuStrip5.BackColor = System.Drawing.Color.White
        Me.ContextMenuStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KopierenToolStripMenuItem, Me.EinfügenToolStripMenuItem, Me.AusschneidenToolStripMenuItem, Me.EineSeiteZurückToolStripMenuItem, Me.EineSeteVorToolStripMenuItem, Me.NeuLadenToolStripMenuItem, Me.SeitenquelltextToolStripMenuItem, Me.SeiteneinstellungenToolStripMenuItem})
        Me.ContextMenuStrip5.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ContextMenuStrip5.Name = "ContextMenuStrip5"
        Me.ContextMenuStrip5.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip5.ShowImageMargin = false
        resources.ApplyResources(Me.ContextMenuStrip5, "ContextMenuStrip5")
        '
        'KopierenToolStripMenuItem
        '
        Me.KopierenToolStripMenuItem.Name = "KopierenToolStripMenuItem"
        resources.ApplyResources(Me.KopierenToolStripMenuItem, "KopierenToolStripMenuItem")
        '
        'EinfügenToolStripMenuItem
        '
        Me.EinfügenToolStripMenuItem.Name = "EinfügenToolStripMenuItem"
        resources.ApplyResources(Me.EinfügenToolStripMenuItem, "EinfügenToolStripMenuItem")
        '
        'AusschneidenToolStripMenuItem
        '
        Me.AusschneidenToolStripMenuItem.Name = "AusschneidenToolStripMenuItem"
        resources.ApplyResources(Me.AusschneidenToolStripMenuItem, "AusschneidenToolStripMenuItem")
        '
        'EineSeiteZurückToolStripMenuItem
        '
        Me.EineSeiteZurückToolStripMenuItem.Name = "EineSeiteZurückToolStripMenuItem"
        resources.ApplyResources(Me.EineSeiteZurückToolStripMenuItem, "EineSeiteZurückToolStripMenuItem")
        '
        'EineSeteVorToolStripMenuItem
        '
        Me.EineSeteVorToolStripMenuItem.Name = "EineSeteVorToolStripMenuItem"
        resources.ApplyResources(Me.EineSeteVorToolStripMenuItem, "EineSeteVorToolStripMenuItem")
        '
        'NeuLadenToolStripMenuItem
        '
        Me.NeuLadenToolStripMenuItem.Name = "NeuLadenToolStripMenuItem"
        resources.ApplyResources(Me.NeuLadenToolStripMenuItem, "NeuLadenToolStripMenuItem")
        '
        'SeitenquelltextToolStripMenuItem
        '
        Me.SeitenquelltextToolStripMenuItem.Name = "SeitenquelltextToolStripMenuItem"
        resources.ApplyResources(Me.SeitenquelltextToolStripMenuItem, "SeitenquelltextToolStripMenuItem")
        '
        'SeiteneinstellungenToolStripMenuItem
        '
        Me.SeiteneinstellungenToolStripMenuItem.Name = "SeiteneinstellungenToolStripMenuItem"
        resources.ApplyResources(Me.SeiteneinstellungenToolStripMenuItem, "SeiteneinstellungenToolStripMenuItem")
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImAktuellenTabÖffnenToolStripMenuItem, Me.InNeuemTabÖffnenToolStripMenuItem1, Me.InNeuemFensterÖffnenToolStripMenuItem2, Me.ImStandardbrowserÖffnenToolStripMenuItem})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        resources.ApplyResources(Me.ContextMenuStrip3, "ContextMenuStrip3")
        '
        'ImAktuellenTabÖffnenToolStripMenuItem
        '
        Me.ImAktuellenTabÖffnenToolStripMenuItem.Name = "ImAktuellenTabÖffnenToolStripMenuItem"
        resources.ApplyResources(Me.ImAktuellenTabÖffnenToolStripMenuItem, "ImAktuellenTabÖffnenToolStripMenuItem")
        '
        'InNeuemTabÖffnenToolStripMenuItem1
        '
        Me.InNeuemTabÖffnenToolStripMenuItem1.Name = "InNeuemTabÖffnenToolStripMenuItem1"
        resources.ApplyResources(Me.InNeuemTabÖffnenToolStripMenuItem1, "InNeuemTabÖffnenToolStripMenuItem1")
        '
        'InNeuemFensterÖffnenToolStripMenuItem2
        '
        Me.InNeuemFensterÖffnenToolStripMenuItem2.Name = "InNeuemFensterÖffnenToolStripMenuItem2"
        resources.ApplyResources(Me.InNeuemFensterÖffnenToolStripMenuItem2, "InNeuemFensterÖffnenToolStripMenuItem2")
        '
        'ImStandardbrowserÖffnenToolStripMenuItem
        '
        Me.ImStandardbrowserÖffnenToolStripMenuItem.Name = "ImStandardbrowserÖffnenToolStripMenuItem"
        resources.ApplyResources(Me.ImStandardbrowserÖffnenToolStripMenuItem, "ImStandardbrowserÖffnenToolStripMenuItem")
        '
        'Timer1
        '
        Me.Timer1.Enabled = true
        '
        'Timer2
        '
        Me.Timer2.Enabled = true
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InNeuenTabÖffnenToolStripMenuItem, Me.InNeuemFensterÖffnenToolStripMenuItem, Me.LinkKopierenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'InNeuenTabÖffnenToolStripMenuItem
        '
        Me.InNeuenTabÖffnenToolStripMenuItem.Name = "InNeuenTabÖffnenToolStripMenuItem"
        resources.ApplyResources(Me.InNeuenTabÖffnenToolStripMenuItem, "InNeuenTabÖffnenToolStripMenuItem")
        '
        'InNeuemFensterÖffnenToolStripMenuItem
        '
        Me.InNeuemFensterÖffnenToolStripMenuItem.Name = "InNeuemFensterÖffnenToolStripMenuItem"
        resources.ApplyResources(Me.InNeuemFensterÖffnenToolStripMenuItem, "InNeuemFensterÖffnenToolStripMenuItem")
        '
        'LinkKopierenToolStripMenuItem
        '
        Me.LinkKopierenToolStripMenuItem.Name = "LinkKopierenToolStripMenuItem"
        resources.ApplyResources(Me.LinkKopierenToolStripMenuItem, "LinkKopierenToolStripMenuItem")
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = true
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.White
        '
        'Browser
        '
        Me.AllowDrop = true
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = true
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Browser"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.TopMost = true
        Me.Panel1.ResumeLayout(false)
        Me.Panel10.ResumeLayout(false)
        Me.Panel10.PerformLayout
        CType(Me.PictureBox10,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel12.ResumeLayout(false)
        Me.Panel12.PerformLayout
        CType(Me.PictureBox12,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel11.ResumeLayout(false)
        Me.Panel11.PerformLayout
        Me.ContextMenuStrip4.ResumeLayout(false)
        CType(Me.PictureBox11,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel8.ResumeLayout(false)
        CType(Me.PictureBox9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox5,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel5.ResumeLayout(false)
        Me.Panel5.PerformLayout
        Me.Panel9.ResumeLayout(false)
        Me.Panel9.PerformLayout
        Me.ContextMenuStrip2.ResumeLayout(false)
        Me.Panel7.ResumeLayout(false)
        Me.Panel7.PerformLayout
        CType(Me.PictureBox4,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel6.ResumeLayout(false)
        Me.Panel6.PerformLayout
        CType(Me.PictureBox3,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel3.ResumeLayout(false)
        Me.Panel3.PerformLayout
        Me.Panel4.ResumeLayout(false)
        Me.Panel4.PerformLayout
        Me.Panel2.ResumeLayout(false)
        Me.Panel2.PerformLayout
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.ContextMenuStrip5.ResumeLayout(false)
        Me.ContextMenuStrip3.ResumeLayout(false)
        Me.ContextMenuStrip1.ResumeLayout(false)
        Me.ResumeLayout(false)

    End Sub
End Class
