' Stands in for the DevComponents control library: toast notifications and desktop alerts.
Namespace DotNetBar
    ' Shows the text (and image) as a Label named "ToastNotification" on the owner, removed after the timeout.
    Public Class ToastNotification
        Public Shared Property ToastBackColor As Color = Color.FromArgb(64, 64, 64)

        Public Shared Sub Show(parent As Control, message As String, position As eToastPosition)
            Show(parent, message, Nothing, 3000, eToastGlowColor.Blue, position)
        End Sub

        ''' <summary>
        ''' The glowColor argument is never read in this stub, so the toast has no glow, whereas the
        ''' library draws a glow of that colour around it.
        ''' </summary>
        Public Shared Sub Show(parent As Control, message As String, image As Image, timeoutInterval As Integer, glowColor As eToastGlowColor, position As eToastPosition)
            Dim toast As New Label With {.Name = "ToastNotification", .Text = Markup.Strip(message), .Image = image,
                .ImageAlign = ContentAlignment.MiddleLeft, .TextAlign = ContentAlignment.MiddleRight, .Padding = New Padding(8),
                .BackColor = ToastBackColor, .ForeColor = Color.White, .Font = New Font(parent.Font.FontFamily, 10)}
            Dim textSize = TextRenderer.MeasureText(toast.Text, toast.Font)
            Dim imageSize = If(image Is Nothing, Size.Empty, image.Size + New Size(8, 0))
            toast.Size = New Size(textSize.Width + imageSize.Width + 24, Math.Max(textSize.Height, imageSize.Height) + 16)
            Dim area = parent.ClientSize
            toast.Location = New Point(10 + (area.Width - toast.Width - 20) * (position Mod 3) \ 2, 10 + (area.Height - toast.Height - 20) * (position \ 3) \ 2)
            parent.Controls.Add(toast)
            toast.BringToFront()
            Dim timer As New System.Windows.Forms.Timer With {.Interval = If(timeoutInterval > 0, timeoutInterval, 3000)}
            AddHandler timer.Tick, Sub()
                                       timer.Dispose()
                                       parent.Controls.Remove(toast)
                                       toast.Dispose()
                                   End Sub
            timer.Start()
        End Sub
    End Class
End Namespace

Namespace DotNetBar.Controls
    ' Shows a topmost borderless form named "DesktopAlert" (its Text is the shown text) at a corner
    ' of the screen's working area; it closes itself after AutoCloseTimeOut seconds.
    Public Class DesktopAlert
        Public Shared Property AlertPosition As eAlertPosition
        Public Shared Property AlertColor As eDesktopAlertColor
        Public Shared Property AutoCloseTimeOut As Integer = 6
        Public Shared Property TextMarkupEnabled As Boolean = True

        Public Shared Sub Show(text As String, image As Image)
            ' With markup on, this stub only strips the b, i, u and font tags, so their bold,
            ' italic, underline and font changes never show, whereas the library renders them.
            Dim shown = If(TextMarkupEnabled, Markup.Strip(text), text)
            Dim colors = {Color.DimGray, Color.FromArgb(104, 33, 122), Color.Firebrick}
            Dim alert As New Form With {.Name = "DesktopAlert", .Text = shown, .FormBorderStyle = FormBorderStyle.None, .TopMost = True,
                .ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual, .Size = New Size(320, 100),
                .BackColor = colors(AlertColor), .ForeColor = Color.White}
            alert.Controls.Add(New PictureBox With {.Image = image, .SizeMode = PictureBoxSizeMode.Zoom, .Bounds = New Rectangle(10, 18, 64, 64)})
            alert.Controls.Add(New Label With {.Name = "Message", .Text = shown, .Bounds = New Rectangle(84, 10, 226, 80), .TextAlign = ContentAlignment.MiddleLeft})
            Dim area = Screen.PrimaryScreen.WorkingArea
            alert.Location = New Point(area.Right - alert.Width - 8, If(AlertPosition = eAlertPosition.TopRight, area.Top + 8, area.Bottom - alert.Height - 8))
            Dim timer As New System.Windows.Forms.Timer With {.Interval = Math.Max(AutoCloseTimeOut, 1) * 1000}
            AddHandler timer.Tick, Sub()
                                       timer.Dispose()
                                       alert.Close()
                                       alert.Dispose()
                                   End Sub
            alert.Show()
            timer.Start()
        End Sub
    End Class
End Namespace
