' Sets up the main window as an MDI host that opens each browser tab as a `Browser` child form. On
' load it extends the DWM glass frame into the top of the window, removes the sunken border of the
' MDI client area, and copies the saved home and search settings into the `Einstellungen` form.
' Both the first tab and each tab made by the new-tab button navigate to the URL held in
' `Einstellungen.TextBox2`. That means the load handler must fill that box before any tab opens.
Imports System.Runtime.InteropServices
Imports Gecko
Public Class Form1
    Dim Cnt As Integer = 1

    <StructLayout(LayoutKind.Sequential)> _
    Public Structure MARGINS
        Public Left As Integer
        Public Right As Integer
        Public Top As Integer
        Public Bottom As Integer
    End Structure
    <DllImport("dwmapi.dll")>
    Public Shared Function DwmExtendFrameIntoClientArea(hWnd As IntPtr, ByRef pMarinset As MARGINS) As Integer
    End Function

    ''' <summary>
    ''' Scales the image to newSize, then takes a native icon handle from it. The icon is cloned
    ''' before `DestroyIcon` frees that handle, so the returned `Icon` stays usable after the handle
    ''' is released.
    ''' </summary>
    Public Function convBMPtoICO(ByVal theBMP As Image, ByVal newSize As Size) As Icon
        Using bm As New Bitmap(theBMP, newSize)
            Dim hIcon As IntPtr = bm.GetHicon()
            convBMPtoICO = CType(System.Drawing.Icon.FromHandle(hIcon).Clone(), Icon)
            DestroyIcon(hIcon)
        End Using
    End Function

    Private Const GWL_EXSTYLE As Integer = -20
    Private Const WS_EX_CLIENTEDGE As Integer = &H200
    Private Declare Function GetWindowLong Lib "user32" Alias "GetWindowLongA" (ByVal handle As System.IntPtr, ByVal nIndex As Integer) As Integer
    Private Declare Function SetWindowLong Lib "user32" Alias "SetWindowLongA" (ByVal handle As System.IntPtr, ByVal nIndex As Integer, ByVal dwNewLong As Integer) As Integer
    Private Declare Function DestroyIcon Lib "user32" (ByVal hIcon As System.IntPtr) As Boolean

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Only the top margin is set, so 30 pixels of glass extend down into the client area.
        Dim frameMargins = New MARGINS() With {.Left = 0, .Right = 0, .Top = 30, .Bottom = 0}
        DwmExtendFrameIntoClientArea(Me.Handle, frameMargins)
        ' Under an extended DWM frame, black client pixels show as glass.
        Me.BackColor = Color.Black
        Me.ForeColor = Color.Black


        ' Only the first `MdiClient` found is changed. Its extended style is read, the client-edge
        ' bit is cleared with `And Not`, and the style is written back.
        For Each c As Control In Me.Controls
            If TypeOf c Is MdiClient Then
                Dim I As Integer
                I = GetWindowLong(c.Handle, GWL_EXSTYLE)
                I = I And Not WS_EX_CLIENTEDGE
                SetWindowLong(c.Handle, GWL_EXSTYLE, I)
                Exit For
            End If
        Next
        ' `TextBox2` keeps the URL that every new tab navigates to.
        Einstellungen.MetroTextbox3.Text = My.Settings.home
        Einstellungen.MetroTextbox4.Text = My.Settings.home
        Einstellungen.TextBox2.Text = My.Settings.home
        Einstellungen.MetroLabel5.Text = My.Settings.search
        ' For the default home page MetroTextbox3 shows the page title instead of the URL.
        ' TextBox2 keeps the URL used for navigation.
        If Einstellungen.TextBox2.Text = "http://startseite.example/" Then
            Einstellungen.MetroTextbox3.Text = "Speedie Speednet - Startseite"
            Einstellungen.MetroTextbox4.Text = "http://startseite.example/"
        End If
        Dim childform As New Browser
        childform.MdiParent = Me
        childform.Show()
        childform.GeckoWebBrowser1.Navigate(Einstellungen.TextBox2.Text)


    End Sub

    Private Sub MdiTabStrip1_CurrentMdiTabChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub MdiTabStrip1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TabControl1_Load(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Opens a tab at the URL currently in `Einstellungen.TextBox2`, the same way `Form1_Load`
    ''' opens the first one.
    ''' </summary>
    Private Sub MdiTabStrip1_MdiNewTabClicked(sender As Object, e As EventArgs) Handles MdiTabStrip1.MdiNewTabClicked
        Dim childform As New Browser
        childform.MdiParent = Me
        childform.Show()
        childform.GeckoWebBrowser1.Navigate(Einstellungen.TextBox2.Text)
    End Sub

    Private Sub MdiTabStrip1_Paint(sender As Object, e As PaintEventArgs) Handles MdiTabStrip1.Paint

    End Sub
End Class
