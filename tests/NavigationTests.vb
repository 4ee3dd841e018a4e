Imports Speednet
Imports Speednet.My
Imports Speednet.My.MyProject

''' <summary>Browser-Tab: Laden, Adressleiste, Navigation, Suche, Timer, Sicherheit und Seitenmenü.</summary>
Public Class NavigationTests
    Private Tab As Browser

    <SetUp>
    Public Sub Öffnen()
        Tab = Hilfen.NeuesHauptfenster()
    End Sub

    ''' <summary>
    ''' Types the address and presses Button2. Klicken pumps messages once, and the tests read the
    ''' URL right afterwards.
    ''' </summary>
    Private Sub Gehe(adresse As String)
        Tab.ComboBox1.Text = adresse
        Hilfen.Klicken(Tab.Button2)
    End Sub

    Private ReadOnly Property Adresse As String
        Get
            Return Tab.GeckoWebBrowser1.Url.ToString()
        End Get
    End Property

    <Test>
    Public Sub Laden_AdressmenüMenüfarbeUndUserAgent()
        ' The settings are changed before the new tab exists, so its first load uses them. Finally
        ' restores both settings and clears the Gecko override even when an assertion fails.
        MySettings.Default.menucolor = Color.Blue
        MySettings.Default.useragent = "Internet Explorer"
        Try
            Hilfen.Klicken(Tab.Button11)
            Dim neu = CType(Tab.MdiParent.MdiChildren.Last(), Browser)
            Assert.That(neu.ComboBox1.ContextMenuStrip, [Is].SameAs(neu.ContextMenuStrip3))
            Assert.That(neu.Panel2.BackColor.ToArgb(), [Is].EqualTo(Color.Blue.ToArgb()))
            Assert.That(Hilfen.LetzterUserAgent, Does.Contain("Trident/7.0"))
        Finally
            MySettings.Default.menucolor = Color.White
            MySettings.Default.useragent = "Speedie Speednet (Standard)"
            Gecko.GeckoPreferences.User("general.useragent.override") = Nothing
        End Try
    End Sub

    <Test>
    Public Sub Adressleiste_OhneSchemaÜberÜberprüfeURL_LeerTutNichts()
        Gehe(Hilfen.Adresse.Substring(7) & "ohne-schema")
        Assert.That(Adresse, [Is].EqualTo(Hilfen.Adresse & "ohne-schema"))
        Gehe("")
        Assert.That(Adresse, [Is].EqualTo(Hilfen.Adresse & "ohne-schema"))
        Gehe("about:blank")
        Assert.That(Adresse, [Is].EqualTo("about:blank"))
    End Sub

    <Test>
    Public Sub Adressmenü_NeuerTabUndNeuesFenster()
        ' The address is only typed, not loaded. The new tab and the new window must therefore
        ' take it from the combo box text.
        Tab.ComboBox1.Text = Hilfen.Adresse & "menü"
        Tab.InNeuemTabÖffnenToolStripMenuItem1.PerformClick()
        Assert.That(CType(Tab.MdiParent.MdiChildren.Last(), Browser).GeckoWebBrowser1.Url.ToString(), [Is].EqualTo(Hilfen.Adresse & "menü"))
        Dim vorher = Application.OpenForms.OfType(Of Form1).ToList()
        Tab.InNeuemFensterÖffnenToolStripMenuItem2.PerformClick()
        Dim fenster = Application.OpenForms.OfType(Of Form1).Except(vorher).Single()
        Assert.That(CType(fenster.MdiChildren(0), Browser).GeckoWebBrowser1.Url.ToString(), [Is].EqualTo(Hilfen.Adresse & "menü"))
    End Sub

    <Test>
    Public Sub ZurückVorNeuLadenStartseite()
        ' Two navigations give a history of a then b. Back and EineSeteVorToolStripMenuItem must
        ' move between them.
        Gehe(Hilfen.Adresse & "a")
        Gehe(Hilfen.Adresse & "b")
        Hilfen.Klicken(Tab.MetroNavigationButton1)
        Assert.That(Adresse, [Is].EqualTo(Hilfen.Adresse & "a"))
        Hilfen.Klicken(Tab.EineSeteVorToolStripMenuItem)
        Assert.That(Adresse, [Is].EqualTo(Hilfen.Adresse & "b"))
        Dim text = Tab.GeckoWebBrowser1.Text
        ' The page body includes the server's request counter, so a reload through Button5 must
        ' change the text.
        Hilfen.Klicken(Tab.Button5)
        Assert.That(Tab.GeckoWebBrowser1.Text, [Is].Not.EqualTo(text))
        ' Button6 goes to the home page, and a further click on MetroNavigationButton2 must leave
        ' the tab there.
        Hilfen.Klicken(Tab.Button6)
        Assert.That(Adresse, [Is].EqualTo(Forms.Einstellungen.TextBox2.Text))
        Hilfen.Klicken(Tab.MetroNavigationButton2)
        Assert.That(Adresse, [Is].EqualTo(Forms.Einstellungen.TextBox2.Text))
    End Sub

    <Test>
    Public Sub Suche_MitGewählterSuchmaschine_LeereSucheTutNichts()
        ' Button4 opens Panel8. PictureBox8 must switch the search setting, update the settings
        ' label and close the panel.
        Hilfen.Klicken(Tab.Button4)
        Assert.That(Tab.Panel8.Visible, [Is].True)
        Hilfen.Klicken(Tab.PictureBox8)
        Assert.That(MySettings.Default.search, [Is].EqualTo("Wikipedia"))
        Assert.That(Forms.Einstellungen.MetroLabel5.Text, [Is].EqualTo("Wikipedia"))
        Assert.That(Tab.Panel8.Visible, [Is].False)
        Tab.ComboBox2.Text = "Speedie Speednet"
        Hilfen.Klicken(Tab.Button1)
        ' The space in the query is encoded as %20, and the query must be added to ComboBox2's
        ' items. After PictureBox5 and an empty query, the page must still be on the Wikipedia
        ' host.
        Assert.That(Tab.GeckoWebBrowser1.Url.AbsoluteUri, [Is].EqualTo("https://de.wikipedia.org/w/index.php?search=Speedie%20Speednet"))
        Assert.That(Tab.ComboBox2.Items, Has.Member("Speedie Speednet"))
        Hilfen.Klicken(Tab.PictureBox5)
        Tab.ComboBox2.Text = ""
        Hilfen.Klicken(Tab.MetroButton11)
        Assert.That(Adresse, Does.StartWith("https://de.wikipedia.org/"))
    End Sub

    <Test>
    Public Sub Timer1_FolgtDerSeite_ChronikTitelUndFavicon()
        Gehe(Hilfen.Adresse & "timer")
        ' A single tick is expected to copy the URL into the address box and its autocomplete
        ' list, add it to the history, title the tab from the page and load the favicon.
        Hilfen.Ticken(Tab.Timer1)
        Assert.That(Tab.ComboBox1.Text, [Is].EqualTo(Hilfen.Adresse & "timer"))
        Assert.That(Tab.ComboBox1.AutoCompleteCustomSource, Has.Member(Hilfen.Adresse & "timer"))
        Assert.That(Forms.lesezeichenchronik.ListBox2.Items, Has.Member(Hilfen.Adresse & "timer"))
        Assert.That(Tab.Text, [Is].EqualTo("Seite timer"))
        Assert.That(CType(Tab.PictureBox1.Image, Bitmap).GetPixel(1, 1).ToArgb(), [Is].EqualTo(Color.Red.ToArgb()))
        Assert.That(Tab.Icon.Width, [Is].EqualTo(16))
        Gehe(Hilfen.Adresse.Replace("127.0.0.1", "localhost") & "ohne-favicon")
        Hilfen.Ticken(Tab.Timer1)
        Assert.That(Tab.PictureBox1.Image, [Is].Null)
        Assert.That(Tab.Text, [Is].EqualTo("Seite ohne-favicon"))
    End Sub

    <Test>
    Public Sub Timer1_ZehnTabsVomSelbenHost_JederMitFaviconOhneWarten()
        ' Each of the ten new tabs on the same host must have a favicon after one tick. The whole
        ' loop must take under ten seconds, which is about one second per tab.
        Dim uhr = Stopwatch.StartNew()
        For i = 1 To 10
            Hilfen.Klicken(Tab.Button11)
            Dim neu = CType(Tab.MdiParent.MdiChildren.Last(), Browser)
            Hilfen.Ticken(neu.Timer1)
            Assert.That(neu.PictureBox1.Image, [Is].Not.Null)
        Next
        Assert.That(uhr.Elapsed.TotalSeconds, [Is].LessThan(10))
    End Sub

    <Test>
    Public Sub Sicherheitsanzeige_HttpUndHttps()
        ' The tab came from the start page, so back must be enabled while forward stays disabled.
        ' MetroButton7 only closes Panel6, while MetroButton8 closes it and goes to the home page.
        Gehe(Hilfen.Adresse & "unsicher")
        Hilfen.Ticken(Tab.Timer2)
        Assert.That(Tab.Button3.Visible, [Is].True)
        Assert.That(Tab.MetroNavigationButton1.Enabled, [Is].True)
        Assert.That(Tab.MetroNavigationButton2.Enabled, [Is].False)
        Hilfen.Klicken(Tab.Button3)
        Assert.That(Tab.Panel6.Visible, [Is].True)
        Hilfen.Klicken(Tab.MetroButton7)
        Assert.That(Tab.Panel6.Visible, [Is].False)
        Hilfen.Klicken(Tab.Button3)
        Hilfen.Klicken(Tab.MetroButton8)
        Assert.That(Tab.Panel6.Visible, [Is].False)
        Assert.That(Adresse, [Is].EqualTo(Forms.Einstellungen.TextBox2.Text))

        ' The local server does not listen on port 1, so no page is served. Only the https scheme
        ' of the typed address is expected to drive Timer2, Panel7 and the copy through
        ' MetroButton10.
        Gehe("https://127.0.0.1:1/sicher")
        Hilfen.Ticken(Tab.Timer2)
        Hilfen.Klicken(Tab.Button3)
        Assert.That(Tab.Panel7.Visible, [Is].True)
        Assert.That(Tab.Panel6.Visible, [Is].False)
        Hilfen.Klicken(Tab.MetroButton10)
        Assert.That(Clipboard.GetText(), [Is].EqualTo("https://127.0.0.1:1/sicher"))
        Hilfen.Klicken(Tab.MetroButton9)
        Assert.That(Tab.Panel7.Visible, [Is].False)

        Gehe("about:blank")
        Hilfen.Ticken(Tab.Timer2)
        Assert.That(Tab.Button3.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub Seitenmenü_KopierenAusschneidenEinfügenUndQuelltext()
        ' The body starts "Inhalt von /kopieren". Copying six characters gives "Inhalt", and
        ' cutting seven also takes the space. Pasting at 0 then restores the start of the body.
        Gehe(Hilfen.Adresse & "kopieren")
        Dim seite = Tab.GeckoWebBrowser1
        seite.Select(0, 6)
        Tab.KopierenToolStripMenuItem.PerformClick()
        Assert.That(Clipboard.GetText(), [Is].EqualTo("Inhalt"))
        seite.Select(0, 7)
        Tab.AusschneidenToolStripMenuItem.PerformClick()
        Assert.That(seite.Text, Does.StartWith("von /kopieren"))
        seite.Select(0, 0)
        Tab.EinfügenToolStripMenuItem.PerformClick()
        Assert.That(seite.Text, Does.StartWith("Inhalt von /kopieren"))
        ' The source view must open in a new tab under the view-source: prefix and show the markup
        ' the server built.
        Tab.SeitenquelltextToolStripMenuItem.PerformClick()
        Dim quelle = CType(Tab.MdiParent.MdiChildren.Last(), Browser).GeckoWebBrowser1
        Assert.That(quelle.Url.ToString(), [Is].EqualTo("view-source:" & Hilfen.Adresse & "kopieren"))
        Assert.That(quelle.Text, Does.Contain("<title>Seite kopieren</title>"))
    End Sub

    <Test>
    Public Sub Seiteneinstellungen_ZeigenSeiteEinrichten()
        Dim gezeigt As String = Nothing
        ' The handler records the caption and presses OK so that the page-setup dialog returns.
        ' That dialog's Document must then be PrintDocument1.
        Hilfen.Beantworten(Sub(d)
                               gezeigt = d.Text
                               Hilfen.Drücken(d, "OK")
                           End Sub)
        Tab.SeiteneinstellungenToolStripMenuItem.PerformClick()
        Assert.That(gezeigt, [Is].EqualTo("Page Setup"))
        Assert.That(Tab.PageSetupDialog1.Document, [Is].SameAs(Tab.PrintDocument1))
    End Sub

    <Test>
    Public Sub KlickAufDieSeite_SchließtPopups_Panel1ZeichnetOrangeLinie()
        ' A click on the browser control itself must close the menu panel. Panel1 is then drawn to
        ' a bitmap, and one pixel in its middle column must be orange 255, 128, 0.
        Hilfen.Klicken(Tab.Button10)
        Assert.That(Tab.Panel2.Visible, [Is].True)
        Hilfen.Klicken(Tab.GeckoWebBrowser1)
        Assert.That(Tab.Panel2.Visible, [Is].False)
        Using bild As New Bitmap(Tab.Panel1.Width, Tab.Panel1.Height)
            Tab.Panel1.DrawToBitmap(bild, New Rectangle(Point.Empty, bild.Size))
            Assert.That(bild.GetPixel(Tab.Panel1.Width \ 2, 37).ToArgb(), [Is].EqualTo(Color.FromArgb(255, 128, 0).ToArgb()))
        End Using
    End Sub
End Class
