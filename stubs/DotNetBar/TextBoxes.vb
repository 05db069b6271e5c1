' Stands in for the DevComponents control library: text boxes, combo box and combo items.
Namespace DotNetBar.Controls
    ' Draws WatermarkText over an empty field once the field has painted itself; Text stays empty.
    Friend Module Watermark
        Friend Sub Paint(field As Control, m As Message, text As String, color As Color, font As Font)
            If m.Msg <> &HF OrElse field.Text <> "" OrElse String.IsNullOrEmpty(text) Then Return
            Using g = field.CreateGraphics()
                TextRenderer.DrawText(g, text, If(font, field.Font), New Rectangle(2, 0, field.ClientSize.Width - 4, field.ClientSize.Height),
                    If(color.IsEmpty, SystemColors.GrayText, color), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End Using
        End Sub
    End Module

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle()
        Public Property DisabledBackColor As Color
        ''' <summary>
        ''' FocusHighlightEnabled and FocusHighlightColor are never read here, so a focused field
        ''' keeps its back colour, whereas the library fills it with the highlight colour.
        ''' </summary>
        Public Property FocusHighlightEnabled As Boolean
        Public Property FocusHighlightColor As Color
        ''' <summary>
        ''' PreventEnterBeep is never read, so Enter in a single-line field still beeps as in a
        ''' plain TextBox, whereas the library suppresses the beep.
        ''' </summary>
        Public Property PreventEnterBeep As Boolean
        Public Property WatermarkText As String = ""

        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            Watermark.Paint(Me, m, WatermarkText, Color.Empty, Nothing)
        End Sub
    End Class

    Public Class InputButtonSettings
        Public Property Visible As Boolean
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
    End Class

    Public Class MaskedTextBoxAdv
        Inherits MaskedTextBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        ''' <summary>
        ''' ButtonClear is never read, so no clear button appears even when Visible is set, unlike
        ''' the library.
        ''' </summary>
        Public ReadOnly Property ButtonClear As New InputButtonSettings()
        Public Property DisabledBackColor As Color
        Public Property FocusHighlightEnabled As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property WatermarkColor As Color
        Public Property WatermarkText As String = ""

        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            Watermark.Paint(Me, m, WatermarkText, WatermarkColor, Nothing)
        End Sub
    End Class

    ' Draws each item as its text (a ComboItem's Text).
    Public Class ComboBoxEx
        Inherits ComboBox

        Public Property FocusHighlightEnabled As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property WatermarkFont As Font
        Public Property WatermarkText As String = ""

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                Dim fore = If((e.State And DrawItemState.Selected) <> 0, SystemColors.HighlightText, ForeColor)
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, fore, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub

        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            Watermark.Paint(Me, m, WatermarkText, Color.Empty, WatermarkFont)
        End Sub
    End Class

    Public Class RichTextBoxEx
        Inherits RichTextBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle()
    End Class
End Namespace

Namespace Editors
    Public Class ComboItem
        Public Property Text As String = ""

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class
End Namespace
