' Settings window that shows program and system details, lets the user pick a home page, user
' agent and menu colour, and can link .htm and .html files to this program. Every choice is
' written to My.Settings, which holds the state shared with the rest of the program. Home-page
' buttons stage an address in TextBox2, and only MetroButton11 or MetroButton10 copy it into the
' settings. My.Settings.Save runs only in MetroButton10 and when the window closes, so other
' changes reach disk at close. Status messages go to the title bars of this window and Form1.
Partial Public Class Einstellungen
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents MetroLabel19 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel18 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel21 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel20 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel23 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel22 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel25 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel24 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel27 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel26 As MetroSuite.MetroLabel
    Friend WithEvents MetroTabControl4 As MetroSuite.MetroTabControl
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents MetroButton12 As MetroSuite.MetroButton
    Friend WithEvents MetroLabel28 As MetroSuite.MetroLabel
    Friend WithEvents MetroButton13 As MetroSuite.MetroButton
    Friend WithEvents MetroButton1 As MetroSuite.MetroButton
    Friend WithEvents MetroTabControl5 As MetroSuite.MetroTabControl
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents MetroLabel29 As MetroSuite.MetroLabel
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents MetroLabel31 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel30 As MetroSuite.MetroLabel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents MetroButton14 As MetroSuite.MetroButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents MetroButton15 As MetroSuite.MetroButton
    Friend WithEvents MetroLabel32 As MetroSuite.MetroLabel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents MetroButton16 As MetroSuite.MetroButton
    Friend WithEvents MetroLabel34 As MetroSuite.MetroLabel
    Friend WithEvents MetroLabel33 As MetroSuite.MetroLabel

    Public Sub New()
        InitializeComponent()
        ' A window made anew after closing still gives new tabs the saved home address.
        Me.TextBox2.Text = My.Settings.home
    End Sub

    ''' <summary>
    ''' Links a file extension to a file type under HKEY_CLASSES_ROOT and gives that type an open
    ''' command and an icon. Returns 1 if every registry write succeeds. Any exception, such as a
    ''' refused write, gives 0.
    ''' </summary>
    Public Function Registerfile(ByVal endung As String _
                     , ByVal namedesdateityps As String _
                     , ByVal pfadzuprogramm As String _
                     , ByVal pfadzuicon As String) As Long

        Try

            Dim mykey, mykey2, mykey3 As Microsoft.Win32.RegistryKey
            Dim wert1, wert2, wert3 As String
            'Unter HKEY_CLASSES_ROOT wird der Schlüssel für die Datei
            'erstellt
            wert1 = namedesdateityps
            ' CreateSubKey opens the key if it already exists, so an existing association is
            ' overwritten. Example: endung ".htm" with type name "SpeednetHTML" sets the default
            ' value of HKCR\.htm to SpeednetHTML.
            mykey = My.Computer.Registry.ClassesRoot.CreateSubKey(endung)
            mykey.SetValue("", wert1)
            mykey.SetValue("Content Type", "text/plain")
            mykey.SetValue("PerceivedType", "text")
            ' The NullFile entry under ShellNew lets Explorer's New menu create an empty file of
            ' this extension.
            mykey2 = My.Computer.Registry.ClassesRoot.CreateSubKey(endung & "\ShellNew")
            mykey2.SetValue("Nullfile", "")
            mykey.Close()
            mykey2.Close()
            'erstellt den Schlüssel für die befehlsausführung der Datei
            wert1 = namedesdateityps
            ' The program path and %1 are quoted so paths with spaces stay one argument each. The
            ' shell replaces %1 with the opened file. Example: C:\Apps\sn.exe becomes
            ' "C:\Apps\sn.exe" "%1".
            wert2 = """" & pfadzuprogramm & """ ""%1"""
            wert3 = """" & pfadzuicon & """"
            ' The type key carries the same name that was stored as the extension's default value.
            ' That name is how the shell finds the command and icon for the extension.
            mykey = My.Computer.Registry.ClassesRoot.CreateSubKey(wert1)
            mykey.SetValue("", wert1)
            ' The shell runs the default value of shell\open\command when a file of this type is
            ' opened.
            mykey2 = My.Computer.Registry.ClassesRoot.CreateSubKey(wert1 & "\shell\open\command")
            mykey2.SetValue("", wert2)
            'und den icon-schlüssel
            mykey3 = My.Computer.Registry.ClassesRoot.CreateSubKey(wert1 & "\DefaultIcon")
            mykey3.SetValue("", wert3)
            mykey.Close()
            mykey2.Close()
            mykey3.Close()
            Registerfile = 1
        Catch
            Registerfile = 0
        End Try

    End Function

    Private Sub MetroButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton1.Click
        Me.Close()
    End Sub


    Private Sub Einstellungen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Version.ToString gives all four version parts, and the next label shows only the third
        ' part (Build).
        Me.MetroLabel9.Text = My.Application.Info.Version.ToString()
        Me.MetroLabel11.Text = My.Application.Info.Version.Build.ToString()
        Me.MetroLabel13.Text = My.Application.Info.CompanyName
        Me.MetroLabel15.Text = My.Application.Info.Copyright
        Me.MetroLabel17.Text = My.Application.Info.DirectoryPath
        ' Shown in German: "Ja" for a 64-bit Windows, otherwise "Nein".
        Me.MetroLabel19.Text = If(Environment.Is64BitOperatingSystem, "Ja", "Nein")
        Me.MetroLabel21.Text = My.Computer.Name
        Me.MetroLabel23.Text = Environment.UserName
        ' Integer division by 1048576 (2^20) turns bytes into whole mebibytes and drops the
        ' remainder. Example: 8589934592 bytes becomes 8192.
        Me.MetroLabel25.Text = (My.Computer.Info.TotalVirtualMemory \ 1048576).ToString()
        Me.MetroLabel27.Text = (My.Computer.Info.TotalPhysicalMemory \ 1048576).ToString()
        Me.Label16.Text = My.Computer.Info.OSFullName
        Me.Label18.Text = My.Computer.Info.OSVersion
    End Sub

#Region "UserAgent und Anpassen"

    ''' <summary>
    ''' Opens the list on any click on the box, not only on its arrow.
    ''' </summary>
    Private Sub ComboBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.Click
        Me.ComboBox2.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Stores whatever text is in the box, including typed text. It is not saved here; Save runs
    ''' when the window closes.
    ''' </summary>
    Private Sub MetroButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton12.Click
        My.Settings.useragent = Me.ComboBox2.Text
        Me.Text = "User Agent wurde gesetzt - Einstellungen - Speedie Speednet"
        Form1.Text = "User Agent wurde gesetzt - Einstellungen - Speedie Speednet"
    End Sub

    Private Sub MetroButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton13.Click
        ' This text must match the wording the rest of the program treats as the default agent.
        Me.ComboBox2.Text = "Speedie Speednet (Standard)"
        My.Settings.useragent = Me.ComboBox2.Text
        Me.Text = "User Agent wurde zurückgesetzt - Einstellungen - Speedie Speednet"
        Form1.Text = "User Agent wurde zurückgesetzt - Einstellungen - Speedie Speednet"
    End Sub

    Private Sub MetroButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton14.Click
        ' A cancelled dialog leaves the stored colour unchanged.
        If Me.ColorDialog1.ShowDialog() = DialogResult.OK Then My.Settings.menucolor = Me.ColorDialog1.Color
    End Sub

    Private Sub MetroButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton15.Click
        ' Resets the menu colour in the settings without asking.
        My.Settings.menucolor = Color.White
    End Sub

    Private Sub MetroButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton16.Click
        ' The running executable serves as both the open command and the icon source. AndAlso
        ' skips .html if .htm fails, and the message reports success only when both calls return
        ' 1.
        Dim programm = Application.ExecutablePath
        If Registerfile(".htm", "SpeednetHTML", programm, programm) = 1 AndAlso Registerfile(".html", "SpeednetHTML", programm, programm) = 1 Then
            Me.Text = "Speednet ist jetzt Standardbrowser - Einstellungen - Speedie Speednet"
        Else
            Me.Text = "Standardbrowser konnte nicht gesetzt werden - Einstellungen - Speedie Speednet"
        End If
    End Sub

#End Region


#Region "Allgemein"

    ''' <summary>
    ''' Only fills the fields with the preset start page. Nothing is stored until MetroButton11 is
    ''' pressed.
    ''' </summary>
    Private Sub MetroButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton7.Click
        Me.MetroTextbox3.Text = "Speedie Speednet - Startseite"
        Me.MetroTextbox4.Text = "http://startseite.example/"
        Me.TextBox2.Text = "http://startseite.example/"
    End Sub

    ''' <summary>
    ''' Like the preset above, this stages about:blank without storing it.
    ''' </summary>
    Private Sub MetroButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton8.Click
        Me.MetroTextbox3.Text = "Leere Seite"
        Me.MetroTextbox4.Text = "about:blank"
        Me.TextBox2.Text = "about:blank"
    End Sub

    ''' <summary>
    ''' Takes the address the user typed in MetroTextbox4 as the pending home page.
    ''' </summary>
    Private Sub MetroButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton9.Click
        Me.TextBox2.Text = MetroTextbox4.Text
    End Sub

    ''' <summary>
    ''' Stores the pending address from TextBox2. The constructor reads it back when the window is
    ''' opened again, and it reaches disk at close.
    ''' </summary>
    Private Sub MetroButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton11.Click
        My.Settings.home = Me.TextBox2.Text
        Me.Text = "Startseite wurde gesetzt - Einstellungen - Speedie Speednet"
        Form1.Text = "Startseite wurde gesetzt - Einstellungen - Speedie Speednet"
    End Sub

    ''' <summary>
    ''' Sets the preset start page and saves it right away, unlike MetroButton7 and MetroButton11.
    ''' </summary>
    Private Sub MetroButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton10.Click
        Me.MetroTextbox3.Text = "Speedie Speednet - Startseite"
        Me.MetroTextbox4.Text = "http://startseite.example/"
        Me.TextBox2.Text = "http://startseite.example/"
        My.Settings.home = Me.TextBox2.Text
        My.Settings.Save()
        Me.Text = "Startseite wurde gesetzt - Einstellungen - Speedie Speednet"
        Form1.Text = "Startseite wurde gesetzt - Einstellungen - Speedie Speednet"
    End Sub

    Private Sub MetroButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton2.Click
        ' Opens the About window modally, so this window waits until it is closed.
        AboutBox1.ShowDialog()
    End Sub


#End Region


    ''' <summary>
    ''' Saving here also writes every setting changed in this window that has not been saved yet.
    ''' </summary>
    Private Sub Einstellungen_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The search setting is taken from the label's text, so whatever that label shows at close
        ' is what gets saved.
        My.Settings.search = Me.MetroLabel5.Text
        My.Settings.Save()
    End Sub
End Class
