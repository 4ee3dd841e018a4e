' Stand-in for the MdiTabStrip control (no package is served): one tab per MDI child of its form,
' showing the child's Text and Icon; a click activates that child; a new-tab button raises
' MdiNewTabClicked.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.MdiTabStrip

    Public Enum MdiChildWindowState
        Normal
        Maximized
    End Enum

    Public Class MdiTabStrip
        Inherits ToolStrip
        Implements ISupportInitialize

        Private WithEvents Hauptfenster As Form
        Private WithEvents Abgleich As New Timer With {.Interval = 300, .Enabled = True}
        Private WithEvents NeuerTab As New ToolStripButton With {.Alignment = ToolStripItemAlignment.Right, .Text = "+"}
        Private ReadOnly Symbole As New Dictionary(Of ToolStripItem, Icon)
        Public Property ActiveTabFont As Font
        Public Property InactiveTabFont As Font
        Public Property MouseOverTabFont As Font
        Public Property MaxTabWidth As Integer = 250
        Public Property MinTabWidth As Integer = 100
        Public Property MdiWindowState As MdiChildWindowState
        Public Event MdiNewTabClicked As EventHandler

        Public Sub New()
            MyBase.New()
            GripStyle = ToolStripGripStyle.Hidden
            Renderer = New TabZeichner()
            Items.Add(NeuerTab)
        End Sub

        Public Property MdiNewTabImage As Image
            Get
                Return NeuerTab.Image
            End Get
            Set(value As Image)
                NeuerTab.Image = value
            End Set
        End Property

        Public Property MdiNewTabVisible As Boolean
            Get
                Return NeuerTab.Available
            End Get
            Set(value As Boolean)
                NeuerTab.Available = value
            End Set
        End Property

        Public Property NewTabToolTipText As String
            Get
                Return NeuerTab.ToolTipText
            End Get
            Set(value As String)
                NeuerTab.ToolTipText = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            Hauptfenster = FindForm()
        End Sub

        Private Sub NeuerTab_Click(sender As Object, e As EventArgs) Handles NeuerTab.Click
            RaiseEvent MdiNewTabClicked(Me, EventArgs.Empty)
        End Sub

        Private Sub Hauptfenster_MdiChildActivate(sender As Object, e As EventArgs) Handles Hauptfenster.MdiChildActivate, Abgleich.Tick
            If Hauptfenster Is Nothing Then Return
            Dim kinder = Hauptfenster.MdiChildren
            Dim neuAnordnen = False
            Do While Items.Count - 1 > kinder.Length
                Items.RemoveAt(Items.Count - 2)
                neuAnordnen = True
            Loop
            For i = 0 To kinder.Length - 1
                If i = Items.Count - 1 Then Items.Insert(i, New ToolStripButton With {.AutoSize = False, .ImageAlign = ContentAlignment.MiddleLeft, .TextAlign = ContentAlignment.MiddleLeft})
                Dim kind = kinder(i), tab = Items(i)
                Dim aktiv = kind Is Hauptfenster.ActiveMdiChild
                If aktiv AndAlso MdiWindowState = MdiChildWindowState.Maximized AndAlso kind.WindowState <> FormWindowState.Maximized Then kind.WindowState = FormWindowState.Maximized
                tab.Tag = kind
                tab.Text = kind.Text
                tab.ToolTipText = kind.Text
                If Not Symbole.ContainsKey(tab) OrElse Symbole(tab) IsNot kind.Icon Then
                    Symbole(tab) = kind.Icon
                    tab.Image = If(kind.Icon Is Nothing, Nothing, kind.Icon.ToBitmap())
                End If
                tab.Font = If(aktiv, ActiveTabFont, InactiveTabFont)
                Dim breite = Math.Max(MinTabWidth, Math.Min(MaxTabWidth, TextRenderer.MeasureText(kind.Text, tab.Font).Width + 30))
                If tab.Width <> breite Then neuAnordnen = True
                tab.Width = breite
                CType(tab, ToolStripButton).Checked = aktiv
            Next
            If neuAnordnen Then PerformLayout()
        End Sub

        Protected Overrides Sub OnItemClicked(e As ToolStripItemClickedEventArgs)
            MyBase.OnItemClicked(e)
            Dim kind = TryCast(e.ClickedItem.Tag, Form)
            If kind IsNot Nothing Then kind.Activate()
        End Sub

        ' Schneidet den Text eines Tabs an dessen Rand ab, statt ihn in den nächsten Tab zu zeichnen.
        Private Class TabZeichner
            Inherits ToolStripProfessionalRenderer

            Protected Overrides Sub OnRenderItemText(e As ToolStripItemTextRenderEventArgs)
                e.TextRectangle = Rectangle.Intersect(e.TextRectangle, New Rectangle(Point.Empty, e.Item.Size))
                e.TextFormat = e.TextFormat Or TextFormatFlags.EndEllipsis
                MyBase.OnRenderItemText(e)
            End Sub
        End Class
    End Class

End Namespace
