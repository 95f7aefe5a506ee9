' Stand-in for XPExplorerBar.TaskPane and XPExplorerBar.Expando, the explorer-bar panels of an
' outside library that can't be had. A TaskPane holds Expandos; an Expando is a panel with a
' title band that holds its items and folds to the band (or back to ExpandedHeight) on a click there.
Namespace XPExplorerBar

    ''' <summary>A panel the designer wraps in BeginInit/EndInit (nothing to put off here).</summary>
    Public Class InitPanel
        Inherits System.Windows.Forms.Panel
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class TaskPane
        Inherits InitPanel

        Public Sub New()
            BackColor = System.Drawing.Color.FromArgb(123, 162, 231)
            AutoScroll = True
        End Sub

        Public ReadOnly Property Expandos As System.Windows.Forms.Control.ControlCollection
            Get
                Return Controls
            End Get
        End Property

    End Class

    Public Class Expando
        Inherits InitPanel

        Private Const Band As Integer = 25

        Public Property ExpandedHeight As Integer

        Public Sub New()
            BackColor = System.Drawing.Color.FromArgb(214, 223, 247)
        End Sub

        Public ReadOnly Property Items As System.Windows.Forms.Control.ControlCollection
            Get
                Return Controls
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            Using brush As New System.Drawing.SolidBrush(System.Drawing.Color.White), bold As New System.Drawing.Font(Font, System.Drawing.FontStyle.Bold)
                e.Graphics.FillRectangle(brush, 0, 0, Width, Band)
                System.Windows.Forms.TextRenderer.DrawText(e.Graphics, Text, bold, New System.Drawing.Point(6, 6), System.Drawing.Color.FromArgb(33, 93, 198))
            End Using
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As System.Windows.Forms.MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Y < Band Then Height = If(Height > Band, Band, ExpandedHeight)
        End Sub

    End Class

End Namespace
