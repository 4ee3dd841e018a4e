Imports System.Net
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Startet Speednet wie My.Application (StartupEvent) und einen Webserver auf 127.0.0.1, der die
''' Testseiten ausliefert; dazu Klicks und Timer-Ticks auf die Steuerelemente der Formulare.
''' </summary>
<SetUpFixture>
Public Class Hilfen
    ''' <summary>
    ''' Base URL of the local server, ending in a slash. Tests append a bare path to it, for example
    ''' "start".
    ''' </summary>
    Public Shared Adresse As String
    ''' <summary>
    ''' User-Agent of the last request that was not for /favicon.ico. The server thread writes it
    ''' and the tests read it.
    ''' </summary>
    Public Shared LetzterUserAgent As String
    ''' <summary>
    ''' Counts every request, favicon requests included. The count is written into each page body,
    ''' so loading the same path twice gives different text.
    ''' </summary>
    Public Shared Aufrufe As Integer
    Private Shared Server As HttpListener

    ''' <summary>
    ''' Runs once before the fixtures it covers. It calls the application's non-public StartupEvent
    ''' by reflection with two Nothing arguments. It then opens the listener on a random port from
    ''' 20000 to 39999, because Random.Next excludes its upper bound.
    ''' </summary>
    <OneTimeSetUp>
    Public Sub Starten()
        Dim anwendung = New Speednet.My.MyApplication()
        GetType(Speednet.My.MyApplication).GetMethod("StartupEvent", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(anwendung, {Nothing, Nothing})
        Dim port = New Random().Next(20000, 40000)
        Adresse = "http://127.0.0.1:" & port & "/"
        Server = New HttpListener()
        Server.Prefixes.Add(Adresse)
        Server.Prefixes.Add(Adresse.Replace("127.0.0.1", "localhost"))
        Server.Start()
        ' The background flag keeps this thread from holding the process open. The thread handles
        ' one request at a time in an endless loop.
        Dim t As New Thread(AddressOf Antworten) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Shared Sub Antworten()
        Do
            Dim k = Server.GetContext()
            Dim pfad = k.Request.Url.AbsolutePath
            Dim daten As Byte()
            Aufrufe += 1
            If pfad = "/favicon.ico" AndAlso k.Request.Url.Host = "127.0.0.1" Then
                ' 32x32-Palettenbild (PNG8), weiß mit einem roten Punkt bei (1, 1).
                daten = Convert.FromBase64String("iVBORw0KGgoAAAANSUhEUgAAACAAAAAgCAMAAABEpIrGAAAABlBMVEX/////AADrWueTAAAAFklEQVQ4y2NgIAgYCSsZBaNgFAxHAAAIHQACAVWV8AAAAABJRU5ErkJggg==")
            ElseIf pfad = "/favicon.ico" Then
                k.Response.StatusCode = 404
                daten = {}
            Else
                LetzterUserAgent = k.Request.UserAgent
                daten = Text.Encoding.UTF8.GetBytes("<html><head><title>Seite " & pfad.Trim("/"c) & "</title></head><body>Inhalt von " & pfad & ", Aufruf " & Aufrufe & "</body></html>")
            End If
            k.Response.ContentLength64 = daten.Length ' mit Content-Length hält der Client die Verbindung offen (Keep-Alive)
            k.Response.OutputStream.Write(daten, 0, daten.Length)
            k.Response.Close()
        Loop
    End Sub

    ''' <summary>
    ''' Invokes the protected OnClick found through reflection, which raises the Click handlers
    ''' directly, whatever Visible or Enabled says. DoEvents then runs once so that queued messages
    ''' are processed before the test asserts.
    ''' </summary>
    Public Shared Sub Klicken(element As Object)
        element.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(element, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Raises the timer's Tick handlers once and synchronously, whether or not the timer is
    ''' running. Tests therefore decide the exact number of ticks. No DoEvents follows.
    ''' </summary>
    Public Shared Sub Ticken(timer As System.Windows.Forms.Timer)
        GetType(System.Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    ''' <summary>Zeigt ein neues Hauptfenster und gibt seinen ersten Tab zurück.</summary>
    Public Shared Function NeuesHauptfenster(Optional startseite As String = Nothing) As Speednet.Browser
        ' Home is set before Form1 is built, because the first tab loads it; Nothing means the
        ' local /start page. MdiChildren(0) throws if Show created no child.
        Speednet.My.MySettings.Default.home = If(startseite, Adresse & "start")
        Dim fenster As New Speednet.Form1()
        fenster.Show()
        Application.DoEvents()
        Return fenster.MdiChildren(0)
    End Function

    ''' <summary>Führt aktion mit dem nächsten modalen Fenster aus, sobald es offen ist.</summary>
    Public Shared Sub Beantworten(aktion As Action(Of Form))
        ' The forms open beforehand are snapshotted so that the timer only picks a modal form that
        ' appeared later. It polls every 100 ms and stops before calling aktion, so aktion runs at
        ' most once. The timer must be started before the click that opens the dialog.
        Dim vorher = Application.OpenForms.Cast(Of Form).ToList()
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso Not vorher.Contains(f))
                               If dialog Is Nothing Then Return
                               t.Stop()
                               aktion(dialog)
                           End Sub
        t.Start()
    End Sub

    Public Shared Function Steuerelemente(c As Control) As IEnumerable(Of Control)
        ' Walks the whole control tree below c depth first, each parent before its children, and
        ' leaves c itself out. For a panel holding two buttons, it yields the panel, then the
        ' first button, then the second button.
        Return c.Controls.Cast(Of Control).SelectMany(Function(k) {k}.Concat(Steuerelemente(k)))
    End Function

    ''' <summary>Drückt im Dialog den Knopf mit dieser Beschriftung.</summary>
    Public Shared Sub Drücken(dialog As Form, beschriftung As String)
        ' Ampersands are removed before comparing, so "&OK" matches "OK". First throws when no
        ' button matches, which fails the calling test.
        Steuerelemente(dialog).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = beschriftung).PerformClick()
    End Sub

    ''' <summary>Gibt im Dateidialog den Dateinamen ein und drückt knopf.</summary>
    Public Shared Sub DateiWählen(dialog As Form, datei As String, knopf As String)
        ' The file-name field is taken to be the first combo box in DropDown style, which is the
        ' editable kind.
        Steuerelemente(dialog).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = datei
        Drücken(dialog, knopf)
    End Sub

    <OneTimeTearDown>
    Public Sub Beenden()
        Server.Stop()
        ' OpenForms is copied to a list first, because disposing a form removes it from that
        ' collection while it is being enumerated.
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub
End Class
