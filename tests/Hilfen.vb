Imports System.Net
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Startet Speednet wie My.Application (StartupEvent) und einen Webserver auf 127.0.0.1, der die
''' Testseiten ausliefert; dazu Klicks und Timer-Ticks auf die Steuerelemente der Formulare.
''' </summary>
<SetUpFixture>
Public Class Hilfen
    Public Shared Adresse As String
    Public Shared LetzterUserAgent As String
    Private Shared Server As HttpListener

    <OneTimeSetUp>
    Public Sub Starten()
        Dim anwendung = New Speednet.My.MyApplication()
        GetType(Speednet.My.MyApplication).GetMethod("StartupEvent", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(anwendung, {Nothing, Nothing})
        Dim port = New Random().Next(20000, 40000)
        Adresse = "http://127.0.0.1:" & port & "/"
        Server = New HttpListener()
        Server.Prefixes.Add(Adresse)
        Server.Start()
        Dim t As New Thread(AddressOf Antworten) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Shared Sub Antworten()
        Do
            Dim k = Server.GetContext()
            LetzterUserAgent = k.Request.UserAgent
            Dim pfad = k.Request.Url.AbsolutePath
            Dim daten As Byte()
            If pfad = "/favicon.ico" Then
                Using bild As New Bitmap(16, 16), ms As New IO.MemoryStream()
                    bild.SetPixel(1, 1, Color.Red)
                    bild.Save(ms, Imaging.ImageFormat.Png)
                    daten = ms.ToArray()
                End Using
            ElseIf pfad.StartsWith("/ohne") Then
                k.Response.StatusCode = 404
                daten = {}
            Else
                daten = Text.Encoding.UTF8.GetBytes("<html><head><title>Seite " & pfad.Trim("/"c) & "</title></head><body>Inhalt von " & pfad & "</body></html>")
            End If
            k.Response.OutputStream.Write(daten, 0, daten.Length)
            k.Response.Close()
        Loop
    End Sub

    Public Shared Sub Klicken(element As Object)
        element.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(element, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Public Shared Sub Ticken(timer As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    ''' <summary>Zeigt ein neues Hauptfenster und gibt seinen ersten Tab zurück.</summary>
    Public Shared Function NeuesHauptfenster(Optional startseite As String = Nothing) As Speednet.Browser
        Speednet.My.MySettings.Default.home = If(startseite, Adresse & "start")
        Dim fenster As New Speednet.Form1()
        fenster.Show()
        Application.DoEvents()
        Return fenster.MdiChildren(0)
    End Function

    <OneTimeTearDown>
    Public Sub Beenden()
        Server.Stop()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub
End Class
