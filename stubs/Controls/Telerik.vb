' Stand-in for Telerik UI for WinForms, which the NuGet registry here does not serve: only the
' types and members that Form1's designer file uses, drawn with plain Windows Forms.

Namespace Telerik.WinControls
    ''' <summary>
    ''' A group or tile of a panorama. It is not a control: the panorama draws it and raises its Click.
    ''' </summary>
    Public Class RadItem
        Public Property Name As String
        Public Property Text As String
        Public Event Click As EventHandler
        ''' <summary>Where the panorama last drew the item, before scrolling.</summary>
        Friend Bounds As Rectangle

        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' Base of the controls: ThemeName is kept, and EndInit lays the control out once the designer
    ''' has set it up.
    ''' </summary>
    Public Class RadControl
        Inherits Control
        Implements ISupportInitialize

        Public Property ThemeName As String

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub
    End Class
End Namespace

Namespace Telerik.WinControls.Themes
    Public Class TelerikMetroTheme
        Inherits Component
    End Class

    Public Class Office2013LightTheme
        Inherits Component
    End Class
End Namespace

Namespace Telerik.WinControls.UI
    Public Enum PanoramaMouseWheelBehavior
        None
        HorizontalScrollBar
    End Enum

    Public Enum HorizontalScrollAlignment
        Near
        Far
    End Enum

    Public Class RadTileElement
        Inherits RadItem
        Public Property Row As Integer
        Public Property Column As Integer
        Public Property RowSpan As Integer = 1
        Public Property ColSpan As Integer = 1
        Public Property StretchHorizontally As Boolean
    End Class

    Public Class TileGroupElement
        Inherits RadItem
        Public ReadOnly Property Items As New List(Of RadItem)
        Public Property RowsCount As Integer = 1
    End Class

    Public Class RadButton
        Inherits Button
        Implements ISupportInitialize

        Public Property ThemeName As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A strip that shows the window's icon and title.
    ''' </summary>
    Public Class RadTitleBar
        Inherits RadControl
        Public Property ImageIcon As Icon

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(Color.Gainsboro)
            Dim iconSize As Integer = Height - 6
            If ImageIcon IsNot Nothing Then e.Graphics.DrawIcon(ImageIcon, New Rectangle(3, 3, iconSize, iconSize))
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(iconSize + 8, 0, Width, Height), Color.Black, TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ''' <summary>
    ''' Shows its groups side by side, each a header over a grid of RowsCount rows in which every tile
    ''' takes its Row and Column, spanning RowSpan and ColSpan. Two columns make a square. When the
    ''' groups are wider than the control, a horizontal scroll bar reaches the rest.
    ''' </summary>
    Public Class RadPanorama
        Inherits RadControl
        Private Const Edge As Integer = 20, HeaderHeight As Integer = 40, Gap As Integer = 6
        Private ReadOnly scrollBar As New HScrollBar With {.Dock = DockStyle.Bottom, .Visible = False}
        Private ReadOnly headerFont As New Font(FontFamily.GenericSansSerif, 14)

        Public ReadOnly Property Groups As New List(Of RadItem)
        Public Property RowsCount As Integer = 1
        Public Property ShowGroups As Boolean
        Public Property MouseWheelBehavior As PanoramaMouseWheelBehavior

        Public Property ScrollBarAlignment As HorizontalScrollAlignment
            Get
                Return If(scrollBar.Dock = DockStyle.Top, HorizontalScrollAlignment.Near, HorizontalScrollAlignment.Far)
            End Get
            Set(value As HorizontalScrollAlignment)
                scrollBar.Dock = If(value = HorizontalScrollAlignment.Near, DockStyle.Top, DockStyle.Bottom)
            End Set
        End Property

        Public Property ScrollBarThickness As Integer
            Get
                Return scrollBar.Height
            End Get
            Set(value As Integer)
                scrollBar.Height = value
            End Set
        End Property

        Public Sub New()
            BackColor = Color.White
            Controls.Add(scrollBar)
            AddHandler scrollBar.ValueChanged, Sub() Invalidate()
        End Sub

        ''' <summary>
        ''' Sets the bounds of every group and tile, and shows the scroll bar when they overflow.
        ''' </summary>
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim header As Integer = If(ShowGroups, HeaderHeight, Edge)
            Dim rowHeight As Integer = Math.Max(1, (Height - scrollBar.Height - header - Edge) \ Math.Max(1, RowsCount))
            Dim top As Integer = header + If(ScrollBarAlignment = HorizontalScrollAlignment.Near, scrollBar.Height, 0)
            Dim columnWidth As Integer = rowHeight \ 2
            Dim left As Integer = Edge
            For Each group As TileGroupElement In Groups
                Dim columns As Integer = 0
                For Each tile As RadTileElement In group.Items
                    tile.Bounds = New Rectangle(left + tile.Column * columnWidth, top + tile.Row * rowHeight,
                                                tile.ColSpan * columnWidth - Gap, tile.RowSpan * rowHeight - Gap)
                    columns = Math.Max(columns, tile.Column + tile.ColSpan)
                Next
                Dim headerWidth As Integer = If(ShowGroups, TextRenderer.MeasureText(group.Text, headerFont).Width, 0)
                group.Bounds = New Rectangle(left, top - HeaderHeight, Math.Max(columns * columnWidth, headerWidth), HeaderHeight + group.RowsCount * rowHeight)
                left = group.Bounds.Right + Edge * 2
            Next
            scrollBar.Maximum = left - Edge
            scrollBar.LargeChange = Math.Max(1, Width)
            scrollBar.SmallChange = Math.Max(1, columnWidth)
            scrollBar.Visible = scrollBar.Maximum > Width
            If Not scrollBar.Visible Then scrollBar.Value = 0
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(BackColor)
            e.Graphics.TranslateTransform(-scrollBar.Value, 0)
            For Each group As TileGroupElement In Groups
                If ShowGroups Then
                    TextRenderer.DrawText(e.Graphics, group.Text, headerFont, group.Bounds.Location, Color.DimGray)
                End If
                For Each tile As RadTileElement In group.Items
                    e.Graphics.FillRectangle(Brushes.SteelBlue, tile.Bounds)
                    TextRenderer.DrawText(e.Graphics, tile.Text, Font, Rectangle.Inflate(tile.Bounds, -4, -4), Color.White,
                                          TextFormatFlags.Bottom Or TextFormatFlags.Left Or TextFormatFlags.WordBreak)
                Next
            Next
        End Sub

        ''' <summary>
        ''' A click on a tile raises that tile's Click; elsewhere in a group, the group's. The click also
        ''' takes the focus, so that the mouse wheel scrolls the panorama.
        ''' </summary>
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Focus()
            Dim point As New Point(e.X + scrollBar.Value, e.Y)
            For Each group As TileGroupElement In Groups
                For Each tile As RadTileElement In group.Items
                    If tile.Bounds.Contains(point) Then
                        tile.PerformClick()
                        Return
                    End If
                Next
                If group.Bounds.Contains(point) Then
                    group.PerformClick()
                    Return
                End If
            Next
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If MouseWheelBehavior = PanoramaMouseWheelBehavior.HorizontalScrollBar AndAlso scrollBar.Visible Then
                Dim farthest As Integer = scrollBar.Maximum - scrollBar.LargeChange + 1
                scrollBar.Value = Math.Max(0, Math.Min(farthest, scrollBar.Value - Math.Sign(e.Delta) * scrollBar.SmallChange))
            End If
        End Sub
    End Class
End Namespace
