' Stands in for the DevComponents control library: forms, style manager, tooltips and the message box.
Imports System.ComponentModel
Imports System.Reflection

Namespace DotNetBar.Metro
    Public Class MetroForm
        Inherits Form

        Public Property EnableGlass As Boolean = True

        ' Windows centres a CenterScreen form before Load, so a position the Load handler sets stays;
        ' Mono centres it after Load, so here it is centred first and then kept where Load puts it.
        Protected Overrides Sub OnLoad(e As EventArgs)
            If StartPosition = FormStartPosition.CenterScreen Then
                CenterToScreen()
                StartPosition = FormStartPosition.Manual
            End If
            MyBase.OnLoad(e)
        End Sub

        ' Windows minimises a window at once and raises Resize; under X only a window manager does,
        ' and without one (as under Xvfb) nothing happens. So a minimised state asked for is kept here.
        Private minimised As Boolean

        Public Shadows Property WindowState As FormWindowState
            Get
                Return If(minimised, FormWindowState.Minimized, MyBase.WindowState)
            End Get
            Set(value As FormWindowState)
                MyBase.WindowState = value
                If minimised = (value = FormWindowState.Minimized) Then Return
                minimised = Not minimised
                OnResize(EventArgs.Empty)
            End Set
        End Property

        ' Windows raises no Resize while a window is shown. Mono does when a hidden window is shown
        ' again, with the state it had when it was hidden: a form that hides itself on minimising
        ' would hide again while it is being shown.
        Private showing As Boolean

        ' Mono's ShowDialog disables the other open forms and enables them again only in its
        ' OnFormClosed, which a modal form that was only hidden doesn't reach (Mono raises FormClosed
        ' then only with a DialogResult set, and OnFormClosed below stops there); Windows enables them
        ' when the dialog ends. So hiding a modal form enables them here.
        Protected Overrides Sub SetVisibleCore(value As Boolean)
            showing = value
            If Not value AndAlso Modal Then
                Dim disabled = CType(GetType(Form).GetField("disabled_by_showdialog", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Me), ArrayList)
                For Each f As Form In disabled
                    f.Enabled = True
                Next
                disabled.Clear()
            End If
            Try
                MyBase.SetVisibleCore(value)
            Finally
                showing = False
            End Try
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            If Not showing Then MyBase.OnResize(e)
        End Sub

        ' Hiding a modal form ends its ShowDialog; Mono then closes it and raises FormClosed, which
        ' Windows does not for a form that was only hidden.
        Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
            If Visible OrElse Not Modal Then MyBase.OnFormClosed(e)
        End Sub

        ' Windows disposes a tray icon made with the form's components along with the form. Mono's
        ' NotifyIcon(container) does not join the container, and a docked one left to its finalizer
        ' reaches for the display as the process ends, which then hangs or crashes. So it goes here.
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                For Each field In [GetType]().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(f) f.FieldType Is GetType(NotifyIcon))
                    CType(field.GetValue(Me), NotifyIcon)?.Dispose()
                Next
            End If
            MyBase.Dispose(disposing)
        End Sub

        ' Keys given as Shortcuts of a bar item on this form click that item.
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            Dim item = Bar.FindShortcut(Me, keyData)
            If item IsNot Nothing AndAlso item.Enabled Then
                item.PerformClick()
                Return True
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function
    End Class
End Namespace

Namespace DotNetBar
    Public Class StyleManager
        Inherits Component

        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class SuperTooltip
        Inherits Component
        Public Property DefaultTooltipSettings As SuperTooltipInfo
        Public Property LicenseKey As String
    End Class

    ' A modal dialog named "MessageBoxEx": caption as Text, the message in the Label "Message",
    ' one button per answer carrying its DialogResult.
    Public Class MessageBoxEx
        Public Shared Property EnableGlass As Boolean = True

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return ShowBox(Nothing, text, caption, buttons, icon, MessageBoxDefaultButton.Button1)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return ShowBox(Nothing, text, caption, buttons, icon, defaultButton)
        End Function

        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return ShowBox(owner, text, caption, buttons, icon, MessageBoxDefaultButton.Button1)
        End Function

        Private Shared Function ShowBox(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Using box As New Form With {.Name = "MessageBoxEx", .Text = caption, .FormBorderStyle = FormBorderStyle.FixedDialog,
                .MaximizeBox = False, .MinimizeBox = False, .ShowInTaskbar = False,
                .StartPosition = If(owner Is Nothing, FormStartPosition.CenterScreen, FormStartPosition.CenterParent)}
                Dim picture As New PictureBox With {.Image = IconImage(icon), .Bounds = New Rectangle(12, 12, 32, 32)}
                Dim message As New Label With {.Name = "Message", .Text = Markup.Strip(text), .Location = New Point(If(picture.Image Is Nothing, 12, 56), 12)}
                message.Size = TextRenderer.MeasureText(message.Text, box.Font, New Size(420, 0), TextFormatFlags.WordBreak) + New Size(4, 4)
                box.Controls.Add(picture)
                box.Controls.Add(message)
                Dim results = Answers(buttons)
                Dim y = Math.Max(message.Bottom, picture.Bottom) + 16
                Dim width = Math.Max(message.Right + 12, results.Length * 94 + 18)
                For i = 0 To results.Length - 1
                    Dim b As New Button With {.Text = ButtonText(results(i)), .DialogResult = results(i), .Size = New Size(88, 26),
                        .Location = New Point(width - (results.Length - i) * 94 - 6, y), .TabIndex = i}
                    box.Controls.Add(b)
                    If i = CInt(defaultButton) \ 256 Then
                        box.AcceptButton = b
                        box.ActiveControl = b
                    End If
                    If results(i) = DialogResult.Cancel OrElse results.Length = 1 Then box.CancelButton = b
                Next
                box.ClientSize = New Size(width, y + 38)
                Return box.ShowDialog(owner)
            End Using
        End Function

        Private Shared Function Answers(buttons As MessageBoxButtons) As DialogResult()
            Select Case buttons
                Case MessageBoxButtons.OKCancel : Return {DialogResult.OK, DialogResult.Cancel}
                Case MessageBoxButtons.AbortRetryIgnore : Return {DialogResult.Abort, DialogResult.Retry, DialogResult.Ignore}
                Case MessageBoxButtons.YesNoCancel : Return {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}
                Case MessageBoxButtons.YesNo : Return {DialogResult.Yes, DialogResult.No}
                Case MessageBoxButtons.RetryCancel : Return {DialogResult.Retry, DialogResult.Cancel}
                Case Else : Return {DialogResult.OK}
            End Select
        End Function

        Private Shared Function ButtonText(result As DialogResult) As String
            Select Case result
                Case DialogResult.Cancel : Return "Abbrechen"
                Case DialogResult.Yes : Return "&Ja"
                Case DialogResult.No : Return "&Nein"
                Case DialogResult.Retry : Return "&Wiederholen"
                Case DialogResult.Abort : Return "Abb&rechen"
                Case DialogResult.Ignore : Return "&Ignorieren"
                Case Else : Return "OK"
            End Select
        End Function

        Private Shared Function IconImage(icon As MessageBoxIcon) As Image
            Select Case icon
                Case MessageBoxIcon.Error : Return SystemIcons.Error.ToBitmap()
                Case MessageBoxIcon.Question : Return SystemIcons.Question.ToBitmap()
                Case MessageBoxIcon.Exclamation : Return SystemIcons.Exclamation.ToBitmap()
                Case MessageBoxIcon.Information : Return SystemIcons.Information.ToBitmap()
                Case Else : Return Nothing
            End Select
        End Function
    End Class
End Namespace
