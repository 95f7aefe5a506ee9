' Stand-in for Be.Windows.Forms.HexBox and Be.Windows.Forms.DynamicFileByteProvider, the hex view
' control of an outside library that can't be had. It shows the bytes of its provider in hex
' (offset column, 16 bytes a line, the characters beside them), scrolls, and moves the current
' position with a click.
Namespace Be.Windows.Forms

    ''' <summary>The bytes of a file, read when the provider is made.</summary>
    Public Class DynamicFileByteProvider

        Private ReadOnly _bytes As Byte()

        ''' <summary>
        ''' The readOnly argument is ignored and the whole file is read into memory at once, while
        ''' the library's provider reads the file through a stream on demand and can write changes
        ''' back.
        ''' </summary>
        Public Sub New(ByVal fileName As String, ByVal [readOnly] As Boolean)
            _bytes = IO.File.ReadAllBytes(fileName)
        End Sub

        Public ReadOnly Property Length As Long
            Get
                Return _bytes.Length
            End Get
        End Property

        Public Function ReadByte(ByVal index As Long) As Byte
            Return _bytes(CInt(index))
        End Function

    End Class

    Public Class HexBox
        Inherits System.Windows.Forms.Control

        Public Event CurrentLineChanged As EventHandler
        Public Event CurrentPositionInLineChanged As EventHandler

        Public Property LineInfoForeColor As System.Drawing.Color = System.Drawing.Color.Gray
        Public Property LineInfoVisible As Boolean
        Public Property SelectionBackColor As System.Drawing.Color = System.Drawing.Color.Blue
        Public Property SelectionForeColor As System.Drawing.Color = System.Drawing.Color.White
        Public Property ShadowSelectionColor As System.Drawing.Color
        Public Property StringViewVisible As Boolean
        Public Property UseFixedBytesPerLine As Boolean
        ''' <summary>
        ''' This is fixed at 16 and UseFixedBytesPerLine has no effect, while in the library
        ''' BytesPerLine can be set and otherwise follows the control's width.
        ''' </summary>
        Public ReadOnly Property BytesPerLine As Integer = 16
        ''' <summary>Line and position in line of the current byte, both counted from 1.</summary>
        Public ReadOnly Property CurrentLine As Long = 1
        Public ReadOnly Property CurrentPositionInLine As Integer = 1

        Private _provider As DynamicFileByteProvider
        Private ReadOnly _scroll As New System.Windows.Forms.VScrollBar With {.Dock = System.Windows.Forms.DockStyle.Right}

        Public Sub New()
            BackColor = System.Drawing.Color.White
            DoubleBuffered = True
            Controls.Add(_scroll)
            AddHandler _scroll.ValueChanged, Sub() Invalidate()
        End Sub

        Public Property VScrollBarVisible As Boolean
            Get
                Return _scroll.Visible
            End Get
            Set(ByVal value As Boolean)
                _scroll.Visible = value
            End Set
        End Property

        Public Property ByteProvider As DynamicFileByteProvider
            Get
                Return _provider
            End Get
            Set(ByVal value As DynamicFileByteProvider)
                _provider = value
                _scroll.Value = 0
                _scroll.Maximum = If(value Is Nothing, 0, CInt(value.Length \ BytesPerLine))
                MoveTo(1, 1)
            End Set
        End Property

        Private ReadOnly Property CharWidth As Integer
            Get
                Return Math.Max(1, System.Windows.Forms.TextRenderer.MeasureText(New String("0"c, 10), Font, System.Drawing.Size.Empty, System.Windows.Forms.TextFormatFlags.NoPadding).Width \ 10)
            End Get
        End Property

        Private ReadOnly Property HexLeft As Integer
            Get
                Return If(LineInfoVisible, 10 * CharWidth, 0)
            End Get
        End Property

        Private Sub MoveTo(ByVal line As Long, ByVal position As Integer)
            Dim lineChanged As Boolean = line <> _CurrentLine
            Dim positionChanged As Boolean = position <> _CurrentPositionInLine
            _CurrentLine = line
            _CurrentPositionInLine = position
            If lineChanged OrElse _provider IsNot Nothing Then RaiseEvent CurrentLineChanged(Me, EventArgs.Empty)
            If positionChanged Then RaiseEvent CurrentPositionInLineChanged(Me, EventArgs.Empty)
            Invalidate()
        End Sub

        ''' <summary>
        ''' A click only sets the current byte in the hex column, while the library also selects
        ''' ranges by dragging, moves with the keyboard and edits bytes.
        ''' </summary>
        Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            Dim column As Integer = (e.X - HexLeft) \ (3 * CharWidth)
            Dim line As Long = _scroll.Value + e.Y \ Font.Height
            If _provider Is Nothing OrElse column < 0 OrElse column >= BytesPerLine OrElse line * BytesPerLine + column >= _provider.Length Then Exit Sub
            MoveTo(line + 1, column + 1)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As System.Windows.Forms.MouseEventArgs)
            MyBase.OnMouseWheel(e)
            _scroll.Value = Math.Max(0, Math.Min(_scroll.Maximum, _scroll.Value - Math.Sign(e.Delta) * 3))
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            If _provider Is Nothing Then Exit Sub
            Dim cw As Integer = CharWidth
            Dim flags As System.Windows.Forms.TextFormatFlags = System.Windows.Forms.TextFormatFlags.NoPadding
            Dim line As Long = _scroll.Value
            Dim y As Integer = 0
            Do While y < Height AndAlso line * BytesPerLine < _provider.Length
                Dim hex As New System.Text.StringBuilder
                Dim chars As New System.Text.StringBuilder
                For i As Long = line * BytesPerLine To Math.Min(_provider.Length, (line + 1) * BytesPerLine) - 1
                    Dim b As Byte = _provider.ReadByte(i)
                    hex.Append(b.ToString("X2") & " ")
                    chars.Append(If(b >= 32 AndAlso b < 127, ChrW(b), "."c))
                Next
                If LineInfoVisible Then System.Windows.Forms.TextRenderer.DrawText(e.Graphics, (line * BytesPerLine).ToString("X8"), Font, New System.Drawing.Point(0, y), LineInfoForeColor, flags)
                System.Windows.Forms.TextRenderer.DrawText(e.Graphics, hex.ToString(), Font, New System.Drawing.Point(HexLeft, y), ForeColor, flags)
                If StringViewVisible Then System.Windows.Forms.TextRenderer.DrawText(e.Graphics, chars.ToString(), Font, New System.Drawing.Point(HexLeft + (3 * BytesPerLine + 1) * cw, y), ForeColor, flags)
                If line + 1 = _CurrentLine Then
                    Dim cell As String = hex.ToString().Substring(3 * (_CurrentPositionInLine - 1), 2)
                    Dim at As New System.Drawing.Point(HexLeft + 3 * (_CurrentPositionInLine - 1) * cw, y)
                    Using back As New System.Drawing.SolidBrush(SelectionBackColor)
                        e.Graphics.FillRectangle(back, New System.Drawing.Rectangle(at, New System.Drawing.Size(2 * cw, Font.Height)))
                    End Using
                    System.Windows.Forms.TextRenderer.DrawText(e.Graphics, cell, Font, at, SelectionForeColor, flags)
                End If
                line += 1
                y += Font.Height
            Loop
        End Sub

    End Class

End Namespace
