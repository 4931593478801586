' Draws a flat, borderless button clipped to a rounded rectangle, and turns a double click into a
' click plus a lasting dark red border. The constructor removes the flat border and enables
' double-click events. Each paint rebuilds the corner path from the current size and replaces the
' control's clipping region with it.
Imports System.Drawing.Drawing2D

Friend Class RoundedButton

    Inherits Button

#Region "Constructor"
    Public Sub New()
        Me.FlatStyle = FlatStyle.Flat
        Me.FlatAppearance.BorderSize = 0
        ' Button normally leaves StandardDoubleClick off, so without this the OnMouseDoubleClick
        ' override below would not be reached.
        Me.SetStyle(ControlStyles.StandardClick Or ControlStyles.StandardDoubleClick, True)
    End Sub
#End Region

#Region "Methods"

    Private Function GetRoundPath(ByVal Rect As RectangleF, ByVal radius As Integer) As GraphicsPath
        ' AddArc takes a bounding box, so radius is the corner's diameter and r2 the actual corner
        ' radius; the straight lines start and end r2 in so they meet the arcs. The right and
        ' bottom edges use Rect.Width and Rect.Height directly, which line up with the arcs
        ' because OnPaint passes a rectangle starting at 0,0.
        Dim r2 As Single = CSng(radius / 2)
        Dim GraPath As New GraphicsPath
        GraPath.AddArc(Rect.X, Rect.Y, radius, radius, 180, 90)
        GraPath.AddLine(Rect.X + r2, Rect.Y, Rect.Width - r2, Rect.Y)
        GraPath.AddArc(Rect.X + Rect.Width - radius, Rect.Y, radius, radius, 270, 90)
        GraPath.AddLine(Rect.Width, Rect.Y + r2, Rect.Width, Rect.Height - r2)
        GraPath.AddArc(Rect.X + Rect.Width - radius, Rect.Y + Rect.Height - radius, radius, radius, 0, 90)
        GraPath.AddLine(Rect.Width - r2, Rect.Height, Rect.X + r2, Rect.Height)
        GraPath.AddArc(Rect.X, Rect.Y + Rect.Height - radius, radius, radius, 90, 90)
        GraPath.AddLine(Rect.X, Rect.Height - r2, Rect.X, Rect.Y + r2)
        GraPath.CloseFigure()
        Return GraPath
    End Function
#End Region

#Region "Overrides"

    ' Event OnPaint will esablish the rounded edges of the button
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        Dim RectBounds As New RectangleF(0, 0, Me.Width, Me.Height)
        ' Each corner arc fills a 50 by 50 box, so on a 120 by 60 button the top-right arc starts
        ' at x 70 and each corner curves over 25 pixels.
        Dim radius As Integer = 50
        Using GraPath As GraphicsPath = GetRoundPath(RectBounds, radius)

            Dim oldRegion As Region = Me.Region
            Me.Region = New Region(GraPath)
            ' The previous region is disposed only after the new one is assigned, because the
            ' control still references it until then.
            If oldRegion IsNot Nothing Then oldRegion.Dispose()

            Using pen As New Pen(Color.Transparent, 0)
                pen.Alignment = PenAlignment.Inset
                e.Graphics.DrawPath(pen, GraPath)
            End Using

        End Using
    End Sub

    Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
        ' OnClick runs first so a double click also fires Click; the border change below stays
        ' until other code resets it.
        MyBase.OnClick(e)
        MyBase.OnMouseDoubleClick(e)
        Me.FlatAppearance.BorderSize = 8
        Me.FlatAppearance.BorderColor = Color.DarkRed
    End Sub

#End Region



End Class
