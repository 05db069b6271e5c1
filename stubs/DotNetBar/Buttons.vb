' Stands in for the DevComponents control library: buttons, switch button and check box.
Namespace DotNetBar
    Public Class ButtonX
        Inherits Button

        ''' <summary>
        ''' Colour table, style, symbol settings, hover image, image position and tooltip are only
        ''' stored here. DotNetBar draws the symbol glyph and the hover image and shows the tooltip.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property SymbolSet As eSymbolSet
        Public Property Symbol As String = ""
        Public Property SymbolSize As Single
        Public Property SymbolColor As Color
        Public Property ImagePosition As eImagePosition
        Public Property HoverImage As Image
        Public Property Tooltip As String = ""

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        ' Shows the text without markup tags.
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                ' Markup is stripped when the text is set, so the button shows it plain, unlike
                ' DotNetBar, which renders the markup.
                MyBase.Text = Markup.Strip(value)
            End Set
        End Property

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        ' Flashes the button once.
        Public Sub Pulse()
            Dim back = BackColor
            BackColor = ControlPaint.Light(back)
            Dim timer As New System.Windows.Forms.Timer With {.Interval = 400}
            AddHandler timer.Tick, Sub()
                                       timer.Dispose()
                                       BackColor = back
                                   End Sub
            timer.Start()
        End Sub
    End Class

    ' A button that drops down a grid of colours (a Form named "ColorPicker"); the colour clicked
    ' becomes SelectedColor and shows in SelectedColorImageRectangle of the image.
    Public Class ColorPickerButton
        Inherits ButtonX

        ''' <summary>
        ''' A fixed grid of sixteen colours stands in for DotNetBar's richer colour drop-down.
        ''' </summary>
        Private Shared ReadOnly Palette As Color() = {Color.Black, Color.DimGray, Color.Silver, Color.White, Color.DarkRed, Color.Red,
            Color.OrangeRed, Color.Orange, Color.Yellow, Color.Green, Color.Lime, Color.Teal, Color.Navy, Color.Blue, Color.Purple, Color.Magenta}
        Private _color As Color = Color.Black

        Public Property SelectedColorImageRectangle As Rectangle

        Public Property SelectedColor As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                _color = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Dim grid As New Form With {.Name = "ColorPicker", .FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False,
                .StartPosition = FormStartPosition.Manual, .Location = PointToScreen(New Point(0, Height)), .ClientSize = New Size(98, 98)}
            For i = 0 To Palette.Length - 1
                Dim c = Palette(i)
                Dim swatch As New Button With {.BackColor = c, .FlatStyle = FlatStyle.Flat, .Bounds = New Rectangle(2 + (i Mod 4) * 24, 2 + (i \ 4) * 24, 22, 22)}
                AddHandler swatch.Click, Sub()
                                             SelectedColor = c
                                             grid.Close()
                                         End Sub
                grid.Controls.Add(swatch)
            Next
            AddHandler grid.Deactivate, Sub() grid.Close()
            grid.Show(FindForm())
        End Sub

        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            MyBase.OnPaint(pevent)
            Dim r = SelectedColorImageRectangle
            If Image IsNot Nothing Then r.Offset((Width - Image.Width) \ 2, (Height - Image.Height) \ 2)
            Using b As New SolidBrush(_color)
                pevent.Graphics.FillRectangle(b, r)
            End Using
        End Sub
    End Class
End Namespace

Namespace DotNetBar.Controls
    ' An on/off switch: a click flips Value; ValueChanged follows every change of Value.
    Public Class SwitchButton
        Inherits Control

        Private _value As Boolean

        Public Event ValueChanged As EventHandler

        ''' <summary>
        ''' BackgroundStyle, ReadOnlyMarkerColor and Style are only stored, and the switch is
        ''' painted flat here, unlike DotNetBar's styled switch.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public Property OnText As String = "ON"
        Public Property OffText As String = "OFF"
        Public Property ReadOnlyMarkerColor As Color
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Property Value As Boolean
            Get
                Return _value
            End Get
            Set(value As Boolean)
                If value = _value Then Return
                _value = value
                Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Value = Not Value
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim half = Width \ 2
            Dim label = New Rectangle(If(_value, 0, half), 0, Width - half, Height)
            Dim knob = New Rectangle(If(_value, Width - half, 0), 0, half - 1, Height - 1)
            e.Graphics.Clear(If(_value, Color.FromArgb(92, 184, 92), Color.Silver))
            TextRenderer.DrawText(e.Graphics, If(_value, OnText, OffText), Font, label, Color.White, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            e.Graphics.FillRectangle(Brushes.White, knob)
            e.Graphics.DrawRectangle(Pens.Gray, knob)
        End Sub
    End Class

    ' With CheckBoxStyle RadioButton it acts as a radio button among such boxes of the same parent.
    Public Class CheckBoxX
        Inherits CheckBox

        Private _boxStyle As eCheckBoxStyle

        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle

        Public Property CheckBoxStyle As eCheckBoxStyle
            Get
                Return _boxStyle
            End Get
            Set(value As eCheckBoxStyle)
                _boxStyle = value
                AutoCheck = value <> eCheckBoxStyle.RadioButton
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If _boxStyle = eCheckBoxStyle.RadioButton Then Checked = True
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso _boxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                For Each other As CheckBoxX In Parent.Controls.OfType(Of CheckBoxX)()
                    If other IsNot Me AndAlso other.CheckBoxStyle = eCheckBoxStyle.RadioButton Then other.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub

        Protected Overrides Sub OnPaint(pevent As PaintEventArgs)
            If _boxStyle <> eCheckBoxStyle.RadioButton Then
                MyBase.OnPaint(pevent)
                Return
            End If
            MyBase.OnPaintBackground(pevent)
            Dim top = (Height - 13) \ 2
            ControlPaint.DrawRadioButton(pevent.Graphics, 0, top, 13, 13, If(Checked, ButtonState.Checked, ButtonState.Normal) Or If(Enabled, ButtonState.Normal, ButtonState.Inactive))
            TextRenderer.DrawText(pevent.Graphics, Text, Font, New Rectangle(16, 0, Width - 16, Height), ForeColor, TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace
