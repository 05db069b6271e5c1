' Stands in for the DevComponents control library: markup text, labels, line, step indicator, progress bar.
Imports System.Text.RegularExpressions

Namespace DotNetBar
    ' Text markup: <br/> becomes a line break, the tags b, i, u and font are dropped.
    Friend Module Markup
        Friend Function Strip(text As String) As String
            If text Is Nothing Then Return ""
            text = Regex.Replace(text, "<br\s*/?>", vbCrLf, RegexOptions.IgnoreCase)
            Return Regex.Replace(text, "</?(b|i|u|font)(\s[^>]*)?>", "", RegexOptions.IgnoreCase)
        End Function
    End Module

    ' Paints its image at the left and its text without markup; Text keeps what was set.
    Public Class LabelX
        Inherits Label

        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public Property TextAlignment As StringAlignment = StringAlignment.Near
        Public Property TextLineAlignment As StringAlignment = StringAlignment.Center
        Public Property WordWrap As Boolean

        Public Sub New()
            ResizeRedraw = True
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim r = ClientRectangle
            If Image IsNot Nothing Then
                e.Graphics.DrawImage(Image, r.X, r.Y + (r.Height - Image.Height) \ 2, Image.Width, Image.Height)
                r.X += Image.Width + 4
                r.Width -= Image.Width + 4
            End If
            Using format As New StringFormat With {.Alignment = TextAlignment, .LineAlignment = TextLineAlignment}, brush As New SolidBrush(ForeColor)
                ' Without WordWrap only a label too low for two lines keeps its text on one line.
                If Not WordWrap AndAlso r.Height < Font.Height * 2 Then format.FormatFlags = StringFormatFlags.NoWrap
                e.Graphics.DrawString(Markup.Strip(Text), Font, brush, r, format)
            End Using
        End Sub
    End Class
End Namespace

Namespace DotNetBar.Controls
    Public Class ReflectionLabel
        Inherits LabelX
    End Class

    ' Shows its image and text on its back colour.
    Public Class WarningBox
        Inherits LabelX
        Public Property CloseButtonVisible As Boolean = True
        Public Property OptionsButtonVisible As Boolean = True
        Public Property ColorScheme As eWarningBoxColorScheme
    End Class

    ' A horizontal line across the middle.
    Public Class Line
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            ResizeRedraw = True
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, Height \ 2, Width, Height \ 2)
        End Sub
    End Class

    ' Fills CurrentStep of StepCount parts of its width.
    Public Class StepIndicator
        Inherits Control

        Public Property CurrentStep As Integer = 1
        Public Property StepCount As Integer = 1

        Public Sub New()
            ResizeRedraw = True
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(Color.Gainsboro)
            Using b As New SolidBrush(Color.FromArgb(0, 114, 198))
                e.Graphics.FillRectangle(b, 0, 0, Width * Math.Min(CurrentStep, StepCount) \ Math.Max(StepCount, 1), Height)
            End Using
        End Sub
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar
        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public Shadows Property Style As eDotNetBarStyle
    End Class
End Namespace
