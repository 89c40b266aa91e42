' Paints menus and tool strips in flat colours supplied by the caller instead of the professional
' renderer's default scheme. The strip background and border come from the gradient colour. Item
' backgrounds switch between the normal and selected colours. Text colour follows selection, and
' separators use a darker shade of the normal back colour.
Imports System.Drawing.Drawing2D
Class MyToolStripRenderer
    Inherits ToolStripProfessionalRenderer
    Private ReadOnly _backColor As Color
    Private ReadOnly _gradientBackColor As Color
    Private ReadOnly _foreColor As Color
    Private ReadOnly _selectedBackColor As Color
    Private ReadOnly _selectedForeColor As Color
    Private ReadOnly _separatorColor As Color

    ''' <summary>
    ''' Color is a structure, so the optional Nothing default is Color.Empty. A caller who passes
    ''' Color.Empty explicitly also gets white selected text.
    ''' </summary>
    Public Sub New(gradientBack As Color, back As Color, fore As Color, selectedBack As Color, Optional selectedFore As Color = Nothing)
        _gradientBackColor = gradientBack
        _backColor = back
        _foreColor = fore
        _selectedBackColor = selectedBack
        _selectedForeColor = If(selectedFore = Nothing, Color.White, selectedFore)
        ' Separators are drawn in a shade derived from the item back colour, so they stay visible
        ' against it.
        _separatorColor = ControlPaint.Dark(back)

    End Sub

    ''' <summary>
    ''' The whole strip is filled with a single solid brush of the gradient colour; no gradient is
    ''' drawn.
    ''' </summary>
    Protected Overrides Sub OnRenderToolStripBackground(ByVal e As ToolStripRenderEventArgs)
        If e.ToolStrip IsNot Nothing Then

            Using backBrush = New SolidBrush(_gradientBackColor)
                e.Graphics.FillRectangle(backBrush, e.AffectedBounds)
            End Using
        End If
    End Sub

    Protected Overrides Sub OnRenderMenuItemBackground(ByVal e As ToolStripItemRenderEventArgs)
        If e.Item IsNot Nothing Then
            Dim bounds As Rectangle = New Rectangle(Point.Empty, e.Item.Size)
            ' An item whose drop-down is open keeps the selected colour, so the parent stays
            ' highlighted while the pointer is inside its submenu.
            If e.Item.Selected Or (TypeOf e.Item Is ToolStripMenuItem AndAlso DirectCast(e.Item, ToolStripMenuItem).DropDown.Visible) Then
                Using backBrush = New SolidBrush(_selectedBackColor)
                    e.Graphics.FillRectangle(backBrush, bounds)
                End Using
            Else
                Using backBrush = New SolidBrush(_backColor)
                    e.Graphics.FillRectangle(backBrush, bounds)
                End Using
            End If

        End If
    End Sub

    Protected Overrides Sub OnRenderItemText(ByVal e As ToolStripItemTextRenderEventArgs)
        If e.Item IsNot Nothing Then
            'handles selected items if font color is desired to be different from normal state
            If e.Item.Selected Then
                ' The colour is set on the event arguments before the base call, because the base
                ' renderer draws the text with e.TextColor.
                e.TextColor = _selectedForeColor
            Else
                e.TextColor = _foreColor
            End If
            MyBase.OnRenderItemText(e)
        End If
    End Sub

    Protected Overrides Sub OnRenderSeparator(e As ToolStripSeparatorRenderEventArgs)
        Dim bounds = If(e.Item IsNot Nothing, New Rectangle(Point.Empty, e.Item.Size), e.Item.Bounds)
        ' The line sits at the vertical centre, inset two pixels each side; for example, a 6 by
        ' 100 item gets a line at y 3 from x 2 to x 98.
        Dim center As Integer = bounds.Height \ 2

        Using p = New Pen(_separatorColor)
            e.Graphics.DrawLine(p, 2, center, bounds.Width - 2, center)
        End Using
    End Sub

    Protected Overrides Sub OnRenderImageMargin(ByVal e As ToolStripRenderEventArgs)
        ' The image margin gets the plain item colour, so icons sit on the same background as the
        ' item text.
        Using backBrush = New SolidBrush(_backColor)
            e.Graphics.FillRectangle(backBrush, e.AffectedBounds)
        End Using
    End Sub

    Protected Overrides Sub OnRenderToolStripBorder(ByVal e As ToolStripRenderEventArgs)
        Using p = New Pen(ControlPaint.Dark(_gradientBackColor))
            ' Subtracting one keeps the right and bottom edges of the outline inside the strip;
            ' DrawRectangle would otherwise paint one pixel past them.
            e.Graphics.DrawRectangle(p, 0, 0, e.AffectedBounds.Width - 1, e.AffectedBounds.Height - 1)
        End Using
    End Sub
End Class
