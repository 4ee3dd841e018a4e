' Declares the controls and private fields of a Windows Forms browser window that hosts a Gecko
' web control. The WithEvents fields let Handles clauses bind to the events of menu items,
' buttons, the timer and the print objects. Dispose releases the component container before the
' base form does, and does so only on an explicit dispose.
Imports Gecko
Imports System.Drawing.Printing
Imports MdiTabStrip
Imports MetroSuite
Imports System.Net


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Browser
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form release its handle and child controls even if disposing
        ' the container throws.
        Try
            ' disposing is False when reached from the finalizer, where other managed objects must
            ' not be touched; the Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets the base form apply the same
            ' explicit-versus-finalizer rule to its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Holds the form's non-visual components, and Dispose releases it only when disposing is True.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ImStandardbrowserÖffnenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MetroButton20 As MetroSuite.MetroButton
    Friend WithEvents MetroButton21 As MetroSuite.MetroButton
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents MetroButton23 As MetroSuite.MetroButton
    Friend WithEvents MetroButton22 As MetroSuite.MetroButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuStrip4 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InNeuemTabÖffnenToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InNeuemFensterÖffnenToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImStandardbrowserÖffnenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LesezeichenLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlleLesezeichenÖffnenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Paired with PrintDocument1 below, the dialog's settings can be applied to the document
    ''' before printing.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Gecko control that renders pages; as a WithEvents field its events can be handled through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents GeckoWebBrowser1 As Gecko.GeckoWebBrowser
    Friend WithEvents ContextMenuStrip5 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents KopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinfügenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AusschneidenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EineSeiteZurückToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EineSeteVorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeuLadenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeitenquelltextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeiteneinstellungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents MetroButton3 As MetroSuite.MetroButton

#Region "Variablen"
    Private Cnt As Integer
    Private Firefox As String
    Private Mozilla As String
    Private GoogleChrome68 As String
    Private MSEdge As String
    Private MSIE As String
    Private client As WebClient
    ''' <summary>
    ''' Typed as the Gecko download-manager interface rather than a concrete class.
    ''' </summary>
    Private DownloadMan As nsIDownloadManager
    ''' <summary>
    ''' Being Shared, this one value is seen by every Browser window rather than held per instance.
    ''' </summary>
    Public Shared Property StartupPath() As String
    Private dialog As Gecko.LauncherDialog
#End Region

End Class
