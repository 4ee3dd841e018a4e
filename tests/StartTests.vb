''' <summary>
''' Checks that Hilfen.NeuesHauptfenster yields a single MDI child whose Gecko browser shows the
''' start page, with its expected URL, title and content.
''' </summary>
Public Class StartTests

    <Test>
    Public Sub Start_ZeigtHauptfensterMitErstemTabAufDerStartseite()
        Dim tab = Hilfen.NeuesHauptfenster()
        Assert.That(tab.MdiParent.MdiChildren.Length, [Is].EqualTo(1))
        Assert.That(tab.GeckoWebBrowser1.Url.ToString(), [Is].EqualTo(Hilfen.Adresse & "start"))
        Assert.That(tab.GeckoWebBrowser1.DocumentTitle, [Is].EqualTo("Seite start"))
        Assert.That(tab.GeckoWebBrowser1.Text, Does.Contain("Inhalt von /start"))
    End Sub
End Class
