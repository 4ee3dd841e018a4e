Imports Speednet
Imports Speednet.My
Imports Speednet.My.MyProject

''' <summary>Hauptfenster, Tableiste, Einstellungen, Über-Fenster und Lizenzfenster.</summary>
Public Class FensterTests

    ''' <summary>
    ''' Runs after every test in this class. It closes the shared settings form and puts the
    ''' user-agent setting and the Gecko override preference back, so a user agent chosen in one
    ''' test does not reach the next test's requests.
    ''' </summary>
    <TearDown>
    Public Sub Aufräumen()
        Forms.Einstellungen.Close()
        MySettings.Default.useragent = "Speedie Speednet (Standard)"
        Gecko.GeckoPreferences.User("general.useragent.override") = Nothing
    End Sub

    <Test>
    Public Sub NeuerTabKnopf_ÖffnetTabAufDerStartseite_TabsZeigenTitelUndWechselnPerKlick()
        Dim erster = Hilfen.NeuesHauptfenster()
        Dim fenster = CType(erster.MdiParent, Form1)
        Dim leiste = fenster.MdiTabStrip1
        ' The last item of the strip is clicked as the new-tab button. The test then expects
        ' exactly two MDI children, and the second must have loaded the local /start page that
        ' NeuesHauptfenster stored as home.
        leiste.Items(leiste.Items.Count - 1).PerformClick()
        Assert.That(fenster.MdiChildren.Length, [Is].EqualTo(2))
        Dim zweiter = CType(fenster.MdiChildren(1), Browser)
        Assert.That(zweiter.GeckoWebBrowser1.Url.ToString(), [Is].EqualTo(Hilfen.Adresse & "start"))
        ' Each tab's Timer1 is ticked by hand, so no real timer interval is involved. The sleep
        ' and DoEvents give the page load and the message loop time to finish before the strip
        ' caption is checked against the server's "Seite " plus path title.
        Hilfen.Ticken(erster.Timer1)
        Hilfen.Ticken(zweiter.Timer1)
        Threading.Thread.Sleep(400)
        Application.DoEvents()
        Assert.That(leiste.Items(0).Text, [Is].EqualTo("Seite start"))
        Assert.That(fenster.ActiveMdiChild, [Is].SameAs(zweiter))
        Assert.That(zweiter.WindowState, [Is].EqualTo(FormWindowState.Maximized))
        ' Wie ein Mausklick auf den Tab: unter Mono löst PerformClick nur dessen Click aus, nicht ItemClicked der Leiste.
        GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(leiste, {New ToolStripItemClickedEventArgs(leiste.Items(0))})
        Threading.Thread.Sleep(400)
        Application.DoEvents()
        ' After the simulated tab click, the first tab must be active again and also maximized.
        Assert.That(fenster.ActiveMdiChild, [Is].SameAs(erster))
        Assert.That(erster.WindowState, [Is].EqualTo(FormWindowState.Maximized))
    End Sub

    <Test>
    Public Sub Startseite_SetzenUndZurücksetzen_GiltFürNeueTabsUndDenNächstenStart()
        Dim tab = Hilfen.NeuesHauptfenster()
        Dim einstellungen = Forms.Einstellungen
        ' MetroButton8 followed by MetroButton11 is expected to set the home page to about:blank.
        ' The confirmation must appear in the titles of both the settings form and the main
        ' window.
        Hilfen.Klicken(einstellungen.MetroButton8)
        Hilfen.Klicken(einstellungen.MetroButton11)
        Assert.That(MySettings.Default.home, [Is].EqualTo("about:blank"))
        Assert.That(einstellungen.Text, Does.StartWith("Startseite wurde gesetzt"))
        Assert.That(Forms.Form1.Text, Does.StartWith("Startseite wurde gesetzt"))
        ' Button11 opens a new tab, and the last MDI child must start on the home page that was
        ' just set.
        Hilfen.Klicken(tab.Button11)
        Assert.That(CType(tab.MdiParent.MdiChildren.Last(), Browser).GeckoWebBrowser1.Url.ToString(), [Is].EqualTo("about:blank"))

        ' An address typed into MetroTextbox4 and applied with MetroButton9 must become the home
        ' page shown in TextBox2.
        einstellungen.MetroTextbox4.Text = Hilfen.Adresse & "eigene"
        Hilfen.Klicken(einstellungen.MetroButton9)
        Assert.That(einstellungen.TextBox2.Text, [Is].EqualTo(Hilfen.Adresse & "eigene"))

        ' Reload rereads the persisted settings. The assertion therefore checks what MetroButton10
        ' saved to disk, not just the value in memory.
        Hilfen.Klicken(einstellungen.MetroButton10)
        MySettings.Default.Reload()
        Assert.That(MySettings.Default.home, [Is].EqualTo("http://startseite.example/"))
        ' The example host is not served by the local test server. Only the fixed text that the
        ' settings form puts into MetroTextbox3 is compared.
        Hilfen.NeuesHauptfenster("http://startseite.example/")
        Assert.That(Forms.Einstellungen.MetroTextbox3.Text, [Is].EqualTo("Speedie Speednet - Startseite"))
    End Sub

    <Test>
    Public Sub EinstellungenSchließen_SpeichertSuchmaschine_NeuGemachtesFensterKenntDieStartseite()
        ' The search setting is changed before the window exists, so the settings form must pick
        ' it up when it is built.
        MySettings.Default.search = "Yahoo"
        Dim tab = Hilfen.NeuesHauptfenster()
        Assert.That(Forms.Einstellungen.MetroLabel5.Text, [Is].EqualTo("Yahoo"))
        ' The label text is set directly instead of picking an engine in the UI. Closing the
        ' settings form with MetroButton1 is expected to save that label, which Reload confirms
        ' from the stored file.
        Forms.Einstellungen.MetroLabel5.Text = "Bing"
        Forms.Einstellungen.Show()
        Hilfen.Klicken(Forms.Einstellungen.MetroButton1)
        Application.DoEvents()
        MySettings.Default.Reload()
        Assert.That(MySettings.Default.search, [Is].EqualTo("Bing"))
        ' A tab opened afterwards must still go to the local start page, because NeuesHauptfenster
        ' set home to it.
        Hilfen.Klicken(tab.Button11)
        Assert.That(CType(tab.MdiParent.MdiChildren.Last(), Browser).GeckoWebBrowser1.Url.ToString(), [Is].EqualTo(Hilfen.Adresse & "start"))
    End Sub

    <Test>
    Public Sub Speichern_NurGeleseneStandardwerte_BleibenBeimNächstenStart()
        ' Every user.config below the local application data folder is deleted, searching all
        ' subfolders. Reload then makes every setting fall back to its default.
        For Each datei In IO.Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", IO.SearchOption.AllDirectories)
            IO.File.Delete(datei) ' wie beim ersten Start mit leerem Einstellungsordner
        Next
        MySettings.Default.Reload()
        ' The Form1 is built directly rather than through NeuesHauptfenster, so home is not
        ' overwritten. Saving through MetroButton4 on its first tab must write back exactly the
        ' defaults, including a white menu colour.
        Dim fenster As New Form1()
        fenster.Show()
        Hilfen.Klicken(CType(fenster.MdiChildren(0), Browser).MetroButton4)
        MySettings.Default.Reload()
        Assert.That({MySettings.Default.home, MySettings.Default.search, MySettings.Default.useragent}, [Is].EqualTo({"http://startseite.example/", "Google", "Speedie Speednet (Standard)"}))
        Assert.That(MySettings.Default.menucolor, [Is].EqualTo(Color.White))
    End Sub

    <Test>
    Public Sub UserAgent_ÜbernehmenUndZurücksetzen_NeuerTabSendetIhn()
        Dim tab = Hilfen.NeuesHauptfenster()
        Dim einstellungen = Forms.Einstellungen
        ' The browser name is chosen in ComboBox2 and applied with MetroButton12. The next tab's
        ' request is read back through LetzterUserAgent, which the server thread fills.
        einstellungen.ComboBox2.Text = "Google Chrome"
        Hilfen.Klicken(einstellungen.MetroButton12)
        Assert.That(einstellungen.Text, Does.StartWith("User Agent wurde gesetzt"))
        Hilfen.Klicken(tab.Button11)
        Assert.That(Hilfen.LetzterUserAgent, Does.Contain("Chrome/68"))
        ' After the reset with MetroButton13, the next request is expected to carry no User-Agent
        ' header at all. HttpListenerRequest.UserAgent reports a missing header as Nothing.
        Hilfen.Klicken(einstellungen.MetroButton13)
        Assert.That(MySettings.Default.useragent, [Is].EqualTo("Speedie Speednet (Standard)"))
        Hilfen.Klicken(tab.Button11)
        Assert.That(Hilfen.LetzterUserAgent, [Is].Null)
    End Sub

    <Test>
    Public Sub Menüfarbe_GewähltUndZurückgesetzt_GiltImNeuenTab()
        Dim tab = Hilfen.NeuesHauptfenster()
        Dim einstellungen = Forms.Einstellungen
        ' The dialog colour is preset, and Beantworten is armed to press OK before the click,
        ' because the colour dialog opened by MetroButton14 blocks inside ShowDialog until the
        ' timer answers it.
        einstellungen.ColorDialog1.Color = Color.Red
        Hilfen.Beantworten(Sub(d) Hilfen.Drücken(d, "OK"))
        Hilfen.Klicken(einstellungen.MetroButton14)
        Hilfen.Klicken(tab.Button11)
        ' The colours are compared by ToArgb because Color equality also compares whether a colour
        ' is named. A named red and an unnamed red with the same ARGB value would otherwise
        ' differ.
        Assert.That(CType(tab.MdiParent.MdiChildren.Last(), Browser).Panel2.BackColor.ToArgb(), [Is].EqualTo(Color.Red.ToArgb()))
        Hilfen.Klicken(einstellungen.MetroButton15)
        Assert.That(MySettings.Default.menucolor, [Is].EqualTo(Color.White))
    End Sub

    <Test>
    Public Sub Standardbrowser_TrägtHtmUndHtmlEin()
        Dim einstellungen = Forms.Einstellungen
        Hilfen.Klicken(einstellungen.MetroButton16)
        Assert.That(einstellungen.Text, Does.StartWith("Speednet ist jetzt Standardbrowser"))
        For Each endung In {".htm", ".html"}
            ' For each extension, the key's default value gives a type name. That type's
            ' shell\open\command default must hold the quoted executable path followed by a quoted
            ' %1.
            Dim typ = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(endung).GetValue("")
            Dim befehl = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(typ & "\shell\open\command").GetValue("")
            Assert.That(befehl, [Is].EqualTo("""" & System.Windows.Forms.Application.ExecutablePath & """ ""%1"""))
        Next
    End Sub

    <Test>
    Public Sub Informationen_ZeigenProgrammUndSystem()
        Dim einstellungen = Forms.Einstellungen
        einstellungen.Show()
        Assert.That(einstellungen.MetroLabel9.Text, [Is].EqualTo(GetType(Form1).Assembly.GetName().Version.ToString()))
        Assert.That(einstellungen.MetroLabel15.Text, [Is].EqualTo("Speednet"))
        Assert.That(einstellungen.MetroLabel19.Text, [Is].EqualTo(If(Environment.Is64BitOperatingSystem, "Ja", "Nein")))
        Assert.That(einstellungen.MetroLabel21.Text, [Is].EqualTo(Environment.MachineName))
        ' CLng throws on text that is not a number, so a non-numeric MetroLabel27 fails the test
        ' just as a zero would.
        Assert.That(CLng(einstellungen.MetroLabel27.Text), [Is].GreaterThan(0))
    End Sub

    <Test>
    Public Sub ÜberSpeednet_ZeigtNameVersionCopyright_OKSchließt()
        Dim tab = Hilfen.NeuesHauptfenster()
        Dim gesehen As String = Nothing
        ' This handler runs from Beantworten's timer while the About box opened by Button19 blocks
        ' in ShowDialog. It joins the three labels with "|" and presses OK so that the dialog
        ' returns and Klicken can finish.
        Hilfen.Beantworten(Sub(d)
                               Dim box = CType(d, AboutBox1)
                               gesehen = box.LabelProductName.Text & "|" & box.LabelVersion.Text & "|" & box.LabelCopyright.Text
                               box.OKButton.PerformClick()
                           End Sub)
        Hilfen.Klicken(tab.Button19)
        Assert.That(gesehen, [Is].EqualTo("Speedie Speednet|Version " & GetType(Form1).Assembly.GetName().Version.ToString() & "|Speednet"))
        Assert.That(Forms.AboutBox1.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub Lizenzfenster_ÖffnetAusWeitereTools_OKSchließt()
        Dim tab = Hilfen.NeuesHauptfenster()
        ' MetroButton5 is expected to show the licence form non-modally, so no Beantworten is
        ' needed. The form's own MetroButton1 must then close and dispose it.
        Hilfen.Klicken(tab.MetroButton5)
        Dim lizenz = Forms.Lizenz___MetroSuite_2
        Assert.That(lizenz.Visible, [Is].True)
        Hilfen.Klicken(lizenz.MetroButton1)
        Assert.That(lizenz.IsDisposed, [Is].True)
    End Sub
End Class
