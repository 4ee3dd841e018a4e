' Stand-in for the Geckofx browser engine (a renderer, not rebuilt here): GeckoWebBrowser fetches
' the document and shows it as plain text, without layout, in an editable text box.
Imports System.Collections.Generic
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Namespace Global.Gecko

    Public NotInheritable Class Xpcom
        Friend Shared Initialisiert As Boolean

        Public Shared Sub Initialize(profil As String)
            Initialisiert = True
        End Sub
    End Class

    Public Class GeckoPreferences
        Private ReadOnly Werte As New Dictionary(Of String, Object)
        Public Shared ReadOnly Property User As New GeckoPreferences

        Default Public Property Item(name As String) As Object
            Get
                Dim wert As Object = Nothing
                Werte.TryGetValue(name, wert)
                Return wert
            End Get
            Set(value As Object)
                Werte(name) = value
            End Set
        End Property
    End Class

    Public Interface nsIDownloadManager
    End Interface

    Public Class LauncherDialog
    End Class

    Public Class GeckoWebBrowser
        Inherits TextBox

        Private ReadOnly Verlauf As New List(Of String)
        Private Position As Integer = -1
        Public Property FrameEventsPropagateToMainWindow As Boolean
        Public Property UseHttpActivityObserver As Boolean
        Public ReadOnly Property Url As Uri
        Public ReadOnly Property DocumentTitle As String = ""

        Public Sub New()
            If Not Xpcom.Initialisiert Then Throw New InvalidOperationException("Xpcom.Initialize wurde nicht aufgerufen.")
            Multiline = True
            ScrollBars = ScrollBars.Both
            ContextMenu = Nothing ' ein Rechtsklick zeigt den ContextMenuStrip statt des Textfeld-Menüs
        End Sub

        Public Sub Navigate(adresse As String)
            Verlauf.RemoveRange(Position + 1, Verlauf.Count - Position - 1)
            Verlauf.Add(adresse)
            Position += 1
            Laden()
        End Sub

        Public ReadOnly Property CanGoBack As Boolean
            Get
                Return Position > 0
            End Get
        End Property

        Public ReadOnly Property CanGoForward As Boolean
            Get
                Return Position < Verlauf.Count - 1
            End Get
        End Property

        Public Sub GoBack()
            Position -= 1
            Laden()
        End Sub

        Public Sub GoForward()
            Position += 1
            Laden()
        End Sub

        Public Sub Reload()
            Laden()
        End Sub

        Public Sub CopySelection()
            Copy()
        End Sub

        Public Sub CutSelection()
            Cut()
        End Sub

        Private Sub Laden()
            Dim adresse = Verlauf(Position)
            Dim quelltext = adresse.StartsWith("view-source:")
            Try
                _Url = New Uri(adresse)
                Dim inhalt = Holen(If(quelltext, adresse.Substring(12), adresse))
                Dim titel = Regex.Match(inhalt, "<title>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                _DocumentTitle = If(titel.Success, WebUtility.HtmlDecode(titel.Groups(1).Value.Trim()), adresse)
                If Not quelltext Then inhalt = WebUtility.HtmlDecode(Regex.Replace(Regex.Replace(inhalt, "<(script|style|title)\b.*?</\1>", "", RegexOptions.IgnoreCase Or RegexOptions.Singleline), "<[^>]*>", ""))
                Text = inhalt.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
            Catch ex As Exception
                _DocumentTitle = adresse
                Text = "Die Seite " & adresse & " konnte nicht geladen werden: " & ex.Message
            End Try
        End Sub

        Private Shared Function Holen(adresse As String) As String
            If adresse = "about:blank" Then Return ""
            Dim ziel As New Uri(adresse)
            If ziel.IsFile Then Return IO.File.ReadAllText(ziel.LocalPath)
            If ziel.Scheme <> "http" AndAlso ziel.Scheme <> "https" Then Throw New NotSupportedException("Unbekanntes Schema " & ziel.Scheme)
            Using client As New WebClient With {.Encoding = System.Text.Encoding.UTF8}
                Dim agent = GeckoPreferences.User("general.useragent.override")
                If agent IsNot Nothing Then client.Headers(HttpRequestHeader.UserAgent) = agent.ToString()
                Return client.DownloadString(ziel)
            End Using
        End Function
    End Class

End Namespace
