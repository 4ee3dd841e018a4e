Imports Speednet
Imports Speednet.My
Imports Speednet.My.MyProject

''' <summary>Browser-Tab: Speednet-Menü, Lesezeichen, Chronik, Download, Kalender und Drucken.</summary>
Public Class MenüTests
    ''' <summary>
    ''' Each test gets a fresh first tab from a new main window. Windows from earlier tests stay
    ''' open until Hilfen.Beenden.
    ''' </summary>
    Private Tab As Browser

    <SetUp>
    Public Sub Öffnen()
        Tab = Hilfen.NeuesHauptfenster()
    End Sub

    Private Function LetzterTab() As Browser
        ' The newest MDI child of this tab's own window, which is the tab a new-tab action has
        ' just added.
        Return CType(Tab.MdiParent.MdiChildren.Last(), Browser)
    End Function

    <Test>
    Public Sub Menü_UntermenüsUndZurück()
        ' Button10 is expected to toggle Panel2. Button18 and Button20 replace it with Panel3 and
        ' Panel4, and MetroNavigationButton4 goes back from Panel4 to Panel2.
        Hilfen.Klicken(Tab.Button10)
        Assert.That(Tab.Panel2.Visible, [Is].True)
        Hilfen.Klicken(Tab.Button18)
        Assert.That({Tab.Panel2.Visible, Tab.Panel3.Visible}, [Is].EqualTo({False, True}))
        Hilfen.Klicken(Tab.MetroNavigationButton3)
        Hilfen.Klicken(Tab.Button20)
        Assert.That({Tab.Panel2.Visible, Tab.Panel4.Visible}, [Is].EqualTo({False, True}))
        Hilfen.Klicken(Tab.MetroNavigationButton4)
        Assert.That(Tab.Panel2.Visible, [Is].True)
        Hilfen.Klicken(Tab.Button10)
        Assert.That(Tab.Panel2.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub Menü_NeuesFensterEinstellungenTabSchließenBeenden()
        ' The main windows open before the click are recorded, so that Except and Single find
        ' exactly the one new window. Single fails if none or several appear.
        Dim vorher = Application.OpenForms.OfType(Of Form1).ToList()
        Hilfen.Klicken(Tab.Button13)
        Dim fenster = Application.OpenForms.OfType(Of Form1).Except(vorher).Single()
        Assert.That(CType(fenster.MdiChildren(0), Browser).GeckoWebBrowser1.Url.ToString(), [Is].EqualTo(Forms.Einstellungen.TextBox2.Text))
        Hilfen.Klicken(Tab.Button15)
        Assert.That(Forms.Einstellungen.Visible, [Is].True)
        Forms.Einstellungen.Close()
        ' A second tab is opened so that MetroButton4 closes only that tab. The main window is
        ' kept in a variable before MetroButton14, which is expected to dispose the whole window.
        Hilfen.Klicken(Tab.Button11)
        Dim zweiter = LetzterTab()
        Hilfen.Klicken(zweiter.MetroButton4)
        Assert.That(zweiter.IsDisposed, [Is].True)
        Dim hauptfenster = Tab.MdiParent
        Hilfen.Klicken(Tab.MetroButton14)
        Assert.That(hauptfenster.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub DateiÖffnen_ZeigtDieGewählteDatei()
        Dim datei = IO.Path.Combine(IO.Path.GetTempPath(), "speednet-datei.html")
        IO.File.WriteAllText(datei, "<title>Lokal</title>Aus der Datei")
        Hilfen.Beantworten(Sub(d) Hilfen.DateiWählen(d, datei, "Open"))
        Hilfen.Klicken(Tab.Button12)
        Assert.That(Tab.GeckoWebBrowser1.Url.ToString(), [Is].EqualTo(New Uri(datei).AbsoluteUri))
        Assert.That(Tab.GeckoWebBrowser1.Text, Does.Contain("Aus der Datei"))
    End Sub

    <Test>
    Public Sub Lesezeichen_SetzenGiltInJedemTab_Timer3SchließtNachDreiSekunden()
        Hilfen.Klicken(Tab.Button11)
        Dim zweiter = LetzterTab()
        ' MetroButton19 empties the bookmarks first. In Lesezeichenliste it clears the lists of
        ' both tabs.
        Hilfen.Klicken(Tab.MetroButton19)
        Tab.GeckoWebBrowser1.Navigate(Hilfen.Adresse & "merken")
        Hilfen.Klicken(Tab.Button7)
        ' The same page is bookmarked twice, yet each list must hold it once. The second tab's
        ' list shows that the bookmarks are shared across tabs.
        Hilfen.Klicken(Tab.Button7)
        Assert.That(zweiter.ListBox2.Items.Cast(Of String), [Is].EqualTo({Hilfen.Adresse & "merken"}))
        Assert.That(Tab.ListBox2.Items.Count, [Is].EqualTo(1))
        Assert.That(Tab.Label5.Text, [Is].EqualTo(Hilfen.Adresse & "merken"))
        Assert.That(Tab.Panel10.Visible, [Is].True)
        ' Panel10 must survive 29 ticks of Timer3 and vanish on the 30th, when the timer must also
        ' have stopped itself. This pins down the exact tick count.
        For i = 1 To 29
            Hilfen.Ticken(Tab.Timer3)
        Next
        Assert.That(Tab.Panel10.Visible, [Is].True)
        Hilfen.Ticken(Tab.Timer3)
        Assert.That(Tab.Panel10.Visible, [Is].False)
        Assert.That(Tab.Timer3.Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub Lesezeichen_NeuerTabÜbernimmtSie_ZuletztGeschlossenerTabBehältSie()
        ' An empty collection replaces the stored bookmarks. After the second tab closes, Reload
        ' must find the new bookmark persisted.
        MySettings.Default.bookmarks = New Specialized.StringCollection()
        Hilfen.Klicken(Tab.MetroButton19)
        Tab.GeckoWebBrowser1.Navigate(Hilfen.Adresse & "gemerkt")
        Hilfen.Klicken(Tab.Button7)
        Hilfen.Klicken(Tab.Button11)
        Dim zweiter = LetzterTab()
        Assert.That(zweiter.ListBox2.Items.Cast(Of String), [Is].EqualTo({Hilfen.Adresse & "gemerkt"}))
        Hilfen.Klicken(zweiter.MetroButton4)
        MySettings.Default.Reload()
        Assert.That(MySettings.Default.bookmarks.Cast(Of String), [Is].EqualTo({Hilfen.Adresse & "gemerkt"}))
    End Sub

    <Test>
    Public Sub Lesezeichenliste_ÖffnenLöschenUndAlleÖffnen()
        Hilfen.Klicken(Tab.Button11)
        Dim zweiter = LetzterTab()
        Hilfen.Klicken(Tab.MetroButton19)
        ' The bookmarks are added in the order eins, zwei, and MetroButton17 opens the list in
        ' Panel11.
        For Each seite In {"eins", "zwei"}
            Tab.GeckoWebBrowser1.Navigate(Hilfen.Adresse & seite)
            Hilfen.Klicken(Tab.Button7)
        Next
        Hilfen.Klicken(Tab.MetroButton17)
        Assert.That(Tab.Panel11.Visible, [Is].True)
        ' MetroButton18 is expected to open zwei before the test selects anything, and eins once
        ' index 0 is selected.
        Hilfen.Klicken(Tab.MetroButton18)
        Assert.That(Tab.GeckoWebBrowser1.Url.ToString(), [Is].EqualTo(Hilfen.Adresse & "zwei"))
        Tab.ListBox2.SelectedIndex = 0
        Hilfen.Klicken(Tab.MetroButton18)
        Assert.That(Tab.GeckoWebBrowser1.Url.ToString(), [Is].EqualTo(Hilfen.Adresse & "eins"))
        ' Context-menu items are triggered with PerformClick. Deleting the selected eins must
        ' leave only zwei, also in the other tab's list.
        Tab.InNeuemTabÖffnenToolStripMenuItem2.PerformClick()
        Assert.That(LetzterTab().GeckoWebBrowser1.Url.ToString(), [Is].EqualTo(Hilfen.Adresse & "eins"))
        Tab.LesezeichenLöschenToolStripMenuItem.PerformClick()
        Assert.That(zweiter.ListBox2.Items.Cast(Of String), [Is].EqualTo({Hilfen.Adresse & "zwei"}))
        Dim anzahl = Tab.MdiParent.MdiChildren.Length
        ' Open-all adds exactly one tab here, because only zwei is left.
        Tab.AlleLesezeichenÖffnenToolStripMenuItem.PerformClick()
        Assert.That(Tab.MdiParent.MdiChildren.Length, [Is].EqualTo(anzahl + 1))
        Assert.That(LetzterTab().GeckoWebBrowser1.Url.ToString(), [Is].EqualTo(Hilfen.Adresse & "zwei"))
        ' MetroButton19 empties the bookmarks in both tabs, and MetroButton21 closes Panel11.
        Hilfen.Klicken(Tab.MetroButton19)
        Assert.That(zweiter.ListBox2.Items.Count + Tab.ListBox2.Items.Count, [Is].EqualTo(0))
        Hilfen.Klicken(Tab.MetroButton21)
        Assert.That(Tab.Panel11.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub TabSchließen_SpeichertLesezeichenUndChronik_NeuerStartLädtSie()
        Hilfen.Klicken(Tab.MetroButton19)
        Tab.GeckoWebBrowser1.Navigate(Hilfen.Adresse & "bleibt")
        Hilfen.Klicken(Tab.Button7)
        ' One tick of Timer1 also puts the page into the history before the tab closes. After
        ' Reload, a new history form must list the page on construction, and a new main window's
        ' first tab must load it into its bookmark list.
        Hilfen.Ticken(Tab.Timer1)
        Tab.Close()
        MySettings.Default.Reload()
        Assert.That(MySettings.Default.bookmarks.Cast(Of String), [Is].EqualTo({Hilfen.Adresse & "bleibt"}))
        Assert.That(MySettings.Default.bookmanage, Has.Member(Hilfen.Adresse & "bleibt"))
        Assert.That(New lesezeichenchronik().ListBox2.Items, Has.Member(Hilfen.Adresse & "bleibt"))
        Assert.That(Hilfen.NeuesHauptfenster().ListBox2.Items.Cast(Of String), [Is].EqualTo({Hilfen.Adresse & "bleibt"}))
    End Sub

    <Test>
    Public Sub Chronik_ÖffnenLöschenUndLeeren()
        ' OpenForms includes MDI children, so the tabs of windows left from earlier tests are
        ' stopped too.
        For Each reiter In Application.OpenForms.OfType(Of Browser)()
            reiter.Timer1.Stop() ' kein Tick eines anderen Tabs trägt währenddessen Seiten in die Chronik ein
        Next
        ' The history form's list is emptied, so the history holds exactly the two ticked pages,
        ' in the order they were visited.
        Forms.lesezeichenchronik.ListBox2.Items.Clear()
        For Each seite In {"früher", "später"}
            Tab.GeckoWebBrowser1.Navigate(Hilfen.Adresse & seite)
            Hilfen.Ticken(Tab.Timer1)
        Next
        Hilfen.Klicken(Tab.Button16)
        Assert.That(Tab.Panel9.Visible, [Is].True)
        Assert.That(Tab.ListBox1.Items.Cast(Of String), [Is].EqualTo({Hilfen.Adresse & "früher", Hilfen.Adresse & "später"}))
        ' With nothing selected, MetroButton15 must stay on the current page and the delete item
        ' must remove nothing, so both entries remain.
        Hilfen.Klicken(Tab.MetroButton15)
        Tab.LöschenToolStripMenuItem.PerformClick()
        Assert.That(Tab.GeckoWebBrowser1.Url.ToString(), [Is].EqualTo(Hilfen.Adresse & "später"))
        Assert.That(Tab.ListBox1.Items.Count, [Is].EqualTo(2))
        ' With index 0 selected, MetroButton15 opens früher and the context menu opens it in a new
        ' tab. The delete item must then remove it from the tab list and from the history form.
        Tab.ListBox1.SelectedIndex = 0
        Hilfen.Klicken(Tab.MetroButton15)
        Assert.That(Tab.GeckoWebBrowser1.Url.ToString(), [Is].EqualTo(Hilfen.Adresse & "früher"))
        Tab.InNeuemTabÖffnenToolStripMenuItem.PerformClick()
        LetzterTab().Timer1.Stop() ' sonst trägt sein Tick die Seite noch einmal in die Chronik ein
        Assert.That(LetzterTab().GeckoWebBrowser1.Url.ToString(), [Is].EqualTo(Hilfen.Adresse & "früher"))
        Tab.LöschenToolStripMenuItem.PerformClick()
        Assert.That(Forms.lesezeichenchronik.ListBox2.Items, Has.No.Member(Hilfen.Adresse & "früher"))
        Assert.That(Tab.ListBox1.Items, Has.No.Member(Hilfen.Adresse & "früher"))
        ' MetroButton13 clears the whole history, and MetroNavigationButton5 returns from Panel9
        ' to Panel2.
        Hilfen.Klicken(Tab.MetroButton13)
        Assert.That(Tab.ListBox1.Items.Count + Forms.lesezeichenchronik.ListBox2.Items.Count, [Is].EqualTo(0))
        Hilfen.Klicken(Tab.MetroNavigationButton5)
        Assert.That({Tab.Panel9.Visible, Tab.Panel2.Visible}, [Is].EqualTo({False, True}))
    End Sub

    <Test>
    Public Sub Download_SpeichertDieSeiteInDieGewählteDatei()
        Dim datei = IO.Path.Combine(IO.Path.GetTempPath(), "speednet-download.html")
        ' Any file from an earlier run is removed first; File.Delete does nothing when the file is
        ' absent. The handler reads the proposed name while the save dialog is open, and it must
        ' be the last path segment, laden.
        IO.File.Delete(datei)
        Tab.GeckoWebBrowser1.Navigate(Hilfen.Adresse & "laden")
        Dim vorgeschlagen As String = Nothing
        Hilfen.Beantworten(Sub(d)
                               vorgeschlagen = Tab.SaveFileDialog1.FileName
                               Hilfen.DateiWählen(d, datei, "Save")
                           End Sub)
        Hilfen.Klicken(Tab.Button8)
        Assert.That(vorgeschlagen, [Is].EqualTo("laden"))
        Assert.That(IO.File.ReadAllText(datei), Does.Contain("Inhalt von /laden"))
    End Sub

    <Test>
    Public Sub Kalender_ÖffnenUndSchließen()
        ' Button9 shows Panel5, and the calendar must lie entirely inside the panel's client area.
        Hilfen.Klicken(Tab.Button9)
        Assert.That(Tab.Panel5.Visible, [Is].True)
        Dim kalender = Tab.MonthCalendar1
        Assert.That(Tab.Panel5.ClientRectangle.Contains(kalender.Bounds), [Is].True)
        ' The band that is counted starts at Height*2\5 and spans Height\5 rows; for a height of
        ' 160 that is rows 64 to 95. Every pixel darker than brightness 0.3 counts.
        Using bild As New Bitmap(kalender.Width, kalender.Height)
            kalender.DrawToBitmap(bild, New Rectangle(Point.Empty, bild.Size))
            ' Die mittleren Tageszeilen haben schwarze Ziffern, ohne Tage bliebe dort alles weiß.
            Dim ziffern = (From x In Enumerable.Range(0, bild.Width), y In Enumerable.Range(bild.Height * 2 \ 5, bild.Height \ 5) Where bild.GetPixel(x, y).GetBrightness() < 0.3).Count()
            Assert.That(ziffern, [Is].GreaterThan(0))
        End Using
        ' MetroButton6 hides the calendar panel, and MetroButton3 shows it again.
        Hilfen.Klicken(Tab.MetroButton6)
        Assert.That(Tab.Panel5.Visible, [Is].False)
        Hilfen.Klicken(Tab.MetroButton3)
        Assert.That(Tab.Panel5.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub Drucken_InEineDatei()
        Dim datei = IO.Path.Combine(IO.Path.GetTempPath(), "speednet-druck.pdf")
        ' The output file is deleted first, so a non-empty file can only come from this run.
        ' Button14 opens Panel12, and MetroButton23 opens the print dialog.
        IO.File.Delete(datei)
        Tab.GeckoWebBrowser1.Navigate(Hilfen.Adresse & "drucken")
        Hilfen.Klicken(Tab.Button14)
        Assert.That(Tab.Panel12.Visible, [Is].True)
        Hilfen.Beantworten(Sub(d)
                               Hilfen.Steuerelemente(d).OfType(Of CheckBox).First(Function(c) c.Text.Replace("&", "") = "Print to file").Checked = True
                               ' The inner Beantworten is armed before OK is pressed. Its snapshot
                               ' already contains the print dialog, so it can only pick the file
                               ' dialog that opens after OK.
                               Hilfen.Beantworten(Sub(dateidialog) Hilfen.DateiWählen(dateidialog, datei, "Save"))
                               Hilfen.Drücken(d, "OK")
                           End Sub)
        Hilfen.Klicken(Tab.MetroButton23)
        Assert.That(Tab.Panel12.Visible, [Is].False)
        Assert.That(New IO.FileInfo(datei).Length, [Is].GreaterThan(0))
    End Sub
End Class
