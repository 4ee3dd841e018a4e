' Stand-in for the MetroSuite 2.0 control library (no package is served): just the members that
' Speednet's designer files set. Buttons paint their DefaultColor/HoverColor/PressedColor, the
' navigation button its arrow.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.MetroSuite

    Public Class MetroButton
        Inherits Control

        Private Zustand As Integer ' 0 normal, 1 Maus darüber, 2 gedrückt
        Public Property BorderColor As Color = Color.Gray
        Public Property DefaultColor As Color = Color.White
        Public Property DisabledColor As Color = Color.WhiteSmoke
        Public Property HoverColor As Color = Color.LightGray
        Public Property PressedColor As Color = Color.DarkGray
        Public Property DrawBorder As Boolean = True

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Function Farbe(normal As Color, darüber As Color, gedrückt As Color, gesperrt As Color) As Color
            If Not Enabled Then Return gesperrt
            Return {normal, darüber, gedrückt}(Zustand)
        End Function

        Private Sub SetzeZustand(wert As Integer)
            Zustand = wert
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            SetzeZustand(1)
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            SetzeZustand(0)
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            SetzeZustand(2)
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            SetzeZustand(1)
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            Invalidate()
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(Farbe(DefaultColor, HoverColor, PressedColor, DisabledColor))
            If DrawBorder Then e.Graphics.DrawRectangle(New Pen(BorderColor), 0, 0, Width - 1, Height - 1)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub
    End Class

    Public Class MetroNavigationButton
        Inherits MetroButton

        Public Property ArrowDirection As ArrowDirection = ArrowDirection.Left
        Public Property ArrowColor As Color = Color.Black
        Public Property ArrowHoverColor As Color = Color.Black
        Public Property ArrowPressedColor As Color = Color.Black
        Public Property DisabledArrowColor As Color = Color.Gray
        Public Property BorderHoverColor As Color = Color.Gray
        Public Property BorderPressedColor As Color = Color.Gray

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            g.Clear(Parent.BackColor)
            Dim r As New Rectangle(0, 0, Math.Min(Width, Height) - 1, Math.Min(Width, Height) - 1)
            g.FillEllipse(New SolidBrush(Farbe(DefaultColor, HoverColor, PressedColor, DisabledColor)), r)
            g.DrawEllipse(New Pen(Farbe(BorderColor, BorderHoverColor, BorderPressedColor, BorderColor), 2), r)
            Dim m = r.Width / 2.0F, s = r.Width / 4.0F, richtung = If(ArrowDirection = ArrowDirection.Right, 1, -1)
            Dim stift As New Pen(Farbe(ArrowColor, ArrowHoverColor, ArrowPressedColor, DisabledArrowColor), 2)
            g.DrawLine(stift, m - s, m, m + s, m)
            g.DrawLine(stift, m + richtung * s, m, m, m - s)
            g.DrawLine(stift, m + richtung * s, m, m, m + s)
        End Sub
    End Class

    Public Class MetroLabel
        Inherits Label
    End Class

    Public Class MetroTextbox
        Inherits TextBox

        Public Property BorderColor As Color
        Public Property DisabledColor As Color
        Public Property HoverColor As Color

        Public Property DefaultColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
    End Class

    Public Class MetroTabControl
        Inherits TabControl

        Public Property AnimationSpeed As Integer
        Public Property BorderColor As Color
        Public Property HeaderForeColor As Color
        Public Property HeaderItemColor As Color
        Public Property HoverBorderColor As Color
        Public Property HoverColor As Color
        Public Property ItemColor As Color
        Public Property ItemForeColor As Color
        Public Property ItemTextAlign As StringAlignment
        Public Property SelectedBorderColor As Color
        Public Property SelectedForeColor As Color
        Public Property SelectedItemColor As Color
        Public Property SelectedItemLineColor As Color
        Public Property TabContainerColor As Color

        Public Sub New()
            Alignment = TabAlignment.Left
            DrawMode = TabDrawMode.OwnerDrawFixed
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            Dim gewählt = e.Index = SelectedIndex
            e.Graphics.FillRectangle(New SolidBrush(If(gewählt, SelectedItemColor, ItemColor)), e.Bounds)
            TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, Font, e.Bounds, If(gewählt, SelectedForeColor, ItemForeColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter)
        End Sub
    End Class

End Namespace
