' Stands in for the DevComponents control library: the captioned group panel.
Namespace DotNetBar.Controls
    ' A panel with its Text as caption bar; ColorTable sets the caption, border and back colours.
    ' Children are placed below the caption, as their designer positions count from there.
    Public Class GroupPanel
        Inherits Panel

        Private Shared ReadOnly Palette As Color() = {Color.FromArgb(101, 147, 207), Color.FromArgb(96, 168, 62),
            Color.FromArgb(247, 150, 70), Color.FromArgb(192, 80, 77), Color.FromArgb(230, 190, 30), Color.FromArgb(180, 80, 180)}
        Private ReadOnly placed As New HashSet(Of Control)
        Private _table As ePanelColorTable

        ''' <summary>
        ''' Style is never read in this stub, so its colours and border have no effect; the library
        ''' draws the panel from it.
        ''' </summary>
        Public ReadOnly Property Style As New ElementStyle()
        Public ReadOnly Property StyleMouseDown As New ElementStyle()
        Public ReadOnly Property StyleMouseOver As New ElementStyle()
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color

        Public Sub New()
            ResizeRedraw = True
        End Sub

        Public Property ColorTable As ePanelColorTable
            Get
                Return _table
            End Get
            Set(value As ePanelColorTable)
                _table = value
                Dim c = Palette(CInt(value))
                BackColor = Color.FromArgb(255 - (255 - c.R) \ 6, 255 - (255 - c.G) \ 6, 255 - (255 - c.B) \ 6)
                Invalidate()
            End Set
        End Property

        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return Font.Height + 6
            End Get
        End Property

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            For Each c As Control In Me.Controls
                If c.Dock = DockStyle.None AndAlso placed.Add(c) Then c.Top += CaptionHeight
            Next
            MyBase.OnLayout(levent)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim c = Palette(CInt(_table))
            Using b As New SolidBrush(c), p As New Pen(c)
                e.Graphics.FillRectangle(b, 0, 0, Width, CaptionHeight)
                e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
            TextRenderer.DrawText(e.Graphics, Markup.Strip(Text), Font, New Rectangle(0, 0, Width, CaptionHeight), Color.White,
                TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace
