' Runs the main window of a net, tax and gross calculator. Typing a net amount into netto and
' pressing Enter fills in the tax share and gross; typing a gross amount into brutto does the
' reverse. Both use the rate in mwstsatz. Load restores the window position, rate, always-on-top
' flag, colours and auto-update choice from My.Settings, and the menu handlers that change these
' values call Save at once so the next start sees them. A stored license string decides whether
' ButtonItem2, ButtonItem11 and PictureBox1 are available, and the panel opened from LinkLabel2
' can unlock them at runtime. Minimizing hides the window and shows a desktop alert, while the
' other handlers copy results, open forms or launch web pages.
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports System.Net.Dns
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar

Public Class Form1

    ''' <summary>
    ''' Load sets KeyPreview, so this handler sees every keystroke before the focused field does.
    ''' Pressing a lowercase n anywhere clears all three amounts. The field handlers then swallow
    ''' the n through their Case Else, so it is never typed.
    ''' </summary>
    Private Sub Form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Select Case Asc(e.KeyChar)
            Case 110 'n
                mwstanteil.Clear()
                netto.Clear()
                brutto.Clear()
        End Select
    End Sub

    ''' <summary>
    ''' The order of the steps matters. The settings are upgraded before any setting is read, and
    ''' the rate is restored only after Satz_einlesen has run.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        StyleManager1.ManagerStyle = My.Settings.FormStyle
        MessageBoxEx.EnableGlass = False
        Me.KeyPreview = True
        Cursor = Cursors.WaitCursor

        ' Upgraded is set and saved right after Upgrade, so the copy from the earlier settings and
        ' its toast happen once. On later starts the flag is already True.
        If My.Settings.Upgraded = False Then
            My.Settings.Upgrade()
            My.Settings.Upgraded = True
            My.Settings.Save()
            ToastNotification.ToastBackColor = Color.Green
            ToastNotification.Show(Me, "Programmeinstellungen geupdated!" & vbNewLine _
                & vbNewLine & "Die Einstellungen wurden nach dem Update übernommen.", My.Resources.Update1, 5000, eToastGlowColor.Green, eToastPosition.MiddleCenter)
        End If

        Satz_einlesen()

        ' A saved rate is put back as text. When none was saved and the list has entries, the
        ' first entry is selected. When it is empty and the list has no entries, mwstsatz is left
        ' alone.
        If My.Settings.MwStProzent <> "" Then
            mwstsatz.Text = My.Settings.MwStProzent
        ElseIf mwstsatz.Items.Count > 0 Then
            mwstsatz.SelectedIndex = 0
        End If

        If My.Settings.VorderCheck = True Then
            SwitchButton1.Value = True
        Else
            SwitchButton1.Value = False
        End If

        ' Any stored key other than this fixed string locks ButtonItem2 and ButtonItem11, hides
        ' PictureBox1, shows the LinkLabel2 entry link and opens frmInfo. Panel1 starts hidden in
        ' both branches and only appears through LinkLabel2_Click.
        If My.Settings.Lizenz <> "XXXXX-XXXXX-XXXXX-XXXXX" Then
            ButtonItem2.Enabled = False
            ButtonItem11.Enabled = False
            PictureBox1.Visible = False
            Panel1.Visible = False
            LinkLabel2.Visible = True
            frmInfo.Show(Me)
        Else
            ButtonItem2.Enabled = True
            ButtonItem11.Enabled = True
            PictureBox1.Visible = True
            Panel1.Visible = False
            LinkLabel2.Visible = False
        End If

        ' Top is applied even when Left is zero, but a saved Left of 0 then centers the window,
        ' which overrides both. For example, Top 200 with Left 0 still ends up centered.
        Me.Top = My.Settings.StartpositionTop
        Me.Left = My.Settings.StartpositionLeft
        If My.Settings.StartpositionLeft = 0 Then
            Me.CenterToScreen()
        End If

        ButtonItem20.Checked = My.Settings.AutoUpdate
        If ButtonItem20.Checked = True Then
            Updatepruefung()
        End If

        ' This focus is provisional, because Form1_Shown can move it to netto or brutto depending
        ' on the start-field settings.
        brutto.Select()
        ' The three colours are stored as ARGB integers, so each one turns back into a Color with
        ' FromArgb.
        netto.ForeColor = Color.FromArgb(My.Settings.ZahlNetto)
        mwstanteil.ForeColor = Color.FromArgb(My.Settings.ZahlMwSt)
        brutto.ForeColor = Color.FromArgb(My.Settings.ZahlBrutto)
        ButtonItem15.NotificationMarkText = My.Settings.NotificationEinstellungen
        Cursor = Cursors.Default
    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Cursor = Cursors.WaitCursor
        ' The two checks run one after the other with no Else. If both start-field settings are
        ' True, netto is selected last and keeps the focus.
        If My.Settings.Startfeld_Brutto = True Then
            brutto.Select()
        End If
        If My.Settings.Startfeld_Netto = True Then
            netto.Select()
        End If

        gp_Netto.ColorTable = My.Settings.Gruppe1Farbe
        gp_Steuer.ColorTable = My.Settings.Gruppe2Farbe
        gp_Brutto.ColorTable = My.Settings.Gruppe3Farbe
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Builds strAllItems from the rate list before frmOpt1 opens, putting a pipe before every
    ''' entry. Items 19 and 7 give "|19|7", with a leading pipe and no trailing one.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim item As Object
        strAllItems = ""
        For Each item In mwstsatz.Items
            strAllItems = strAllItems & "|" & CStr(item)
        Next
        frmOpt1.ShowDialog(Me)
    End Sub


    Private Sub UnserOnlineShopToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Process.Start("http://shop.vendor.example")
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs)
        Process.Start("https://plus.vendor.example")
    End Sub


    ''' <summary>
    ''' Undoes what Form1_Resize does on minimize: the window becomes visible again and returns to
    ''' the normal state.
    ''' </summary>
    Private Sub MwSt2014ÖffnenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MwSt2014ÖffnenToolStripMenuItem.Click
        Me.Visible = True
        WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' A minimized window is hidden outright rather than left in the taskbar. The alert then tells
    ''' the user where the program went, closing after the timeout of 10.
    ''' </summary>
    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        '...form is minimized 
        If WindowState = FormWindowState.Minimized Then
            '...hide it 
            Me.Visible = False

            DesktopAlert.AlertPosition = eAlertPosition.TopRight
            DesktopAlert.AlertColor = eDesktopAlertColor.Gray
            DesktopAlert.AutoCloseTimeOut = 10

            DesktopAlert.TextMarkupEnabled = True
            DesktopAlert.Show("<b>MwSt. 2018</b><br />Das Programm wurde hier minimiert!.", My.Resources.minimiert)
        End If
    End Sub

    ''' <summary>
    ''' Environment.Exit ends the process at once with code 0 and without the normal form-closing
    ''' sequence. The notify icon is hidden first so it is taken down before the process ends.
    ''' </summary>
    Private Sub BeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeendenToolStripMenuItem.Click
        NotifyIcon1.Visible = False
        Environment.Exit(0)
    End Sub

    Private Sub ButtonItem1_Click(sender As Object, e As EventArgs) Handles ButtonItem1.Click
        netto.Clear()
        mwstanteil.Clear()
        brutto.Clear()
        netto.Select()
    End Sub

    ''' <summary>
    ''' Stores the current position, which Form1_Load applies on the next start.
    ''' </summary>
    Private Sub ButtonItem4_Click(sender As Object, e As EventArgs) Handles ButtonItem4.Click
        My.Settings.StartpositionTop = Me.Top
        My.Settings.StartpositionLeft = Me.Left
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click
        My.Settings.MwStProzent = mwstsatz.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Centers the window first, then saves the centered coordinates as the start position.
    ''' </summary>
    Private Sub ButtonItem5_Click(sender As Object, e As EventArgs) Handles ButtonItem5.Click
        Me.CenterToScreen()
        My.Settings.StartpositionTop = Me.Top
        My.Settings.StartpositionLeft = Me.Left
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Clipboard.SetText throws on an empty string, so an empty netto lands in Catch and shows the
    ''' "no value" toast. Clear has already run by then, so the clipboard ends up empty. ButtonItem8
    ''' and ButtonItem9 follow the same pattern for the other two fields.
    ''' </summary>
    Private Sub ButtonItem7_Click(sender As Object, e As EventArgs) Handles ButtonItem7.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(netto.Text)
            ToastNotification.ToastBackColor = Color.Green
            ToastNotification.Show(Me, "Netto-Wert in Zwischenablage eingefügt.", My.Resources.zwischenablage, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        Catch ex As Exception
            ToastNotification.ToastBackColor = Color.Crimson
            ToastNotification.Show(Me, "Kein Netto-Wert vorhanden.", My.Resources.achtung, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        End Try
    End Sub

    Private Sub ButtonItem8_Click(sender As Object, e As EventArgs) Handles ButtonItem8.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(mwstanteil.Text)
            ToastNotification.ToastBackColor = Color.Green
            ToastNotification.Show(Me, "MwSt.-Anteil in Zwischenablage eingefügt.", My.Resources.zwischenablage, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        Catch ex As Exception
            ToastNotification.ToastBackColor = Color.Crimson
            ToastNotification.Show(Me, "Kein MwSt.-Anteil vorhanden.", My.Resources.achtung, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        End Try
    End Sub

    Private Sub ButtonItem9_Click(sender As Object, e As EventArgs) Handles ButtonItem9.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(brutto.Text)
            ToastNotification.ToastBackColor = Color.Green
            ToastNotification.Show(Me, "Brutto-Wert in Zwischenablage eingefügt.", My.Resources.zwischenablage, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        Catch ex As Exception
            ToastNotification.ToastBackColor = Color.Crimson
            ToastNotification.Show(Me, "Kein Brutto-Wert vorhanden.", My.Resources.achtung, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        End Try
    End Sub

    ''' <summary>
    ''' Copies all three values as labelled lines. With netto 10,00, rate 19 and brutto 11,90 the
    ''' text is "10,00 (Netto)", "1,90 (19 %)" and "11,90 (Brutto)", each line ending in a newline.
    ''' An empty field is copied as its label alone, for example " (Netto)".
    ''' </summary>
    Private Sub ButtonItem10_Click(sender As Object, e As EventArgs) Handles ButtonItem10.Click
        Try
            Clipboard.SetText(netto.Text & " (Netto)" & vbNewLine _
            & mwstanteil.Text & " (" & mwstsatz.Text & " %)" & vbNewLine _
            & brutto.Text & " (Brutto)" & vbNewLine)
            ToastNotification.ToastBackColor = Color.Green
            ToastNotification.Show(Me, "Berechnung in Zwischenablage eingefügt.", My.Resources.zwischenablage, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        Catch ex As Exception
            ToastNotification.ToastBackColor = Color.Crimson
            ToastNotification.Show(Me, "Keine Wert vorhanden oder unvollständig", My.Resources.achtung, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        End Try
    End Sub


    ''' <summary>
    ''' The values are copied into frmKleines before ShowDialog, because ShowDialog blocks until
    ''' that form closes.
    ''' </summary>
    Private Sub ButtonItem11_Click(sender As Object, e As EventArgs) Handles ButtonItem11.Click
        Me.Hide()
        frmKleines.mwstsatz.Text = mwstsatz.Text
        frmKleines.netto.Text = netto.Text
        frmKleines.brutto.Text = brutto.Text
        frmKleines.mwstanteil.Text = mwstanteil.Text
        frmKleines.ShowDialog()
    End Sub

    Private Sub ButtonItem12_Click(sender As Object, e As EventArgs) Handles ButtonItem12.Click
        Dim frmCopyright As New Copyright1
        frmCopyright.ShowDialog(Me)
    End Sub

    Private Sub ButtonItem13_Click(sender As Object, e As EventArgs) Handles ButtonItem13.Click
        frmHilfe.Show(Me)
    End Sub

    Private Sub ButtonItem14_Click(sender As Object, e As EventArgs) Handles ButtonItem14.Click
        Updatepruefung2()
    End Sub

    ''' <summary>
    ''' The check state is toggled here and saved immediately, so Form1_Load reads it back and
    ''' decides whether Updatepruefung runs at start.
    ''' </summary>
    Private Sub ButtonItem20_Click(sender As Object, e As EventArgs) Handles ButtonItem20.Click
        ButtonItem20.Checked = Not ButtonItem20.Checked
        My.Settings.AutoUpdate = ButtonItem20.Checked
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem15_Click(sender As Object, e As EventArgs) Handles ButtonItem15.Click
        ' A mark of "1" shows a one-time hint about the Verhalten settings. Both the mark and the
        ' saved setting are then cleared, so the hint never appears again. The settings dialog
        ' opens either way.
        If ButtonItem15.NotificationMarkText = "1" Then
            DevComponents.DotNetBar.MessageBoxEx.Show("In den Einstellungen unter <b>Verhalten</b> können Sie wählen, " _
                & "<br/>welcher Rechner beim Anklicken des Symbols gestartet werden soll.", _
                "Update in den Einstellungen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ButtonItem15.NotificationMarkText = ""
            My.Settings.NotificationEinstellungen = ""
            My.Settings.Save()
        End If
        frmSettings.ShowDialog(Me)
    End Sub

    Private Sub ButtonItem16_Click(sender As Object, e As EventArgs) Handles ButtonItem16.Click
        Process.Start("http://facebook.vendor.example")
    End Sub

    Private Sub ButtonItem17_Click(sender As Object, e As EventArgs) Handles ButtonItem17.Click
        Process.Start("https://plus.vendor.example")
    End Sub

    Private Sub ButtonItem18_Click(sender As Object, e As EventArgs) Handles ButtonItem18.Click
        Application.Exit()
    End Sub

    Private Sub ButtonItem21_Click(sender As Object, e As EventArgs) Handles ButtonItem21.Click
        Process.Start("http://www.vendor.example")
    End Sub

    Private Sub ButtonItem22_Click(sender As Object, e As EventArgs) Handles ButtonItem22.Click
        Process.Start("http://facebook.vendor.example")
    End Sub

    Private Sub ButtonItem23_Click(sender As Object, e As EventArgs) Handles ButtonItem23.Click
        Process.Start("https://plus.vendor.example")
    End Sub

    Private Sub ButtonItem24_Click(sender As Object, e As EventArgs) Handles ButtonItem24.Click
        Process.Start("https://www.vendor.example/software/freeware/mwst/")
    End Sub

    Private Sub ButtonItem26_Click(sender As Object, e As EventArgs) Handles ButtonItem26.Click
        Process.Start("http://forum.vendor.example/forumdisplay.php?fid=5")
    End Sub

    Private Sub ButtonItem27_Click(sender As Object, e As EventArgs) Handles ButtonItem27.Click
        Process.Start("https://www.vendor.example/shop/")
    End Sub

    Private Sub ButtonItem28_Click(sender As Object, e As EventArgs) Handles ButtonItem28.Click
        Process.Start("https://www.vendor.example/software/spende_mwst/")
    End Sub

    ''' <summary>
    ''' Each branch applies TopMost and saves the switch value, so the always-on-top state survives
    ''' a restart through VorderCheck.
    ''' </summary>
    Private Sub SwitchButton1_ValueChanged(sender As Object, e As EventArgs) Handles SwitchButton1.ValueChanged
        If SwitchButton1.Value = True Then
            Me.TopMost = True
            My.Settings.VorderCheck = SwitchButton1.Value
            My.Settings.Save()
        End If
        If SwitchButton1.Value = False Then
            Me.TopMost = False
            My.Settings.VorderCheck = SwitchButton1.Value
            My.Settings.Save()
        End If
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        ' SetWinRechner chooses between launching the Windows calculator and showing the program's
        ' own frmRechner without a modal wait. PictureBox2 does the same.
        If My.Settings.SetWinRechner = True Then
            Process.Start("calc.exe")
        Else
            frmRechner.Show(Me)
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        If My.Settings.SetWinRechner = True Then
            Process.Start("calc.exe")
        Else
            frmRechner.Show(Me)
        End If
    End Sub


    ''' <summary>
    ''' The hover and leave handlers swap between the normal and hover calculator images for the two
    ''' pictures.
    ''' </summary>
    Private Sub PictureBox2_MouseHover(sender As Object, e As EventArgs) Handles PictureBox2.MouseHover
        PictureBox2.Image = My.Resources.rechner_hover
    End Sub

    Private Sub PictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.Image = My.Resources.rechner
    End Sub

    Private Sub PictureBox3_MouseHover(sender As Object, e As EventArgs) Handles PictureBox3.MouseHover
        PictureBox3.Image = My.Resources.rechner_hover
    End Sub

    Private Sub PictureBox3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox3.MouseLeave
        PictureBox3.Image = My.Resources.rechner
    End Sub

    ''' <summary>
    ''' frmAnmeldung is modal, so the key panel appears and MaskedTextBox1 gets focus only after
    ''' that dialog closes.
    ''' </summary>
    Private Sub LinkLabel2_Click(sender As Object, e As EventArgs) Handles LinkLabel2.Click
        frmAnmeldung.ShowDialog(Me)
        Panel1.Visible = True
        MaskedTextBox1.Select()
    End Sub

    Private Sub LinkLabel2_MouseHover(sender As Object, e As EventArgs) Handles LinkLabel2.MouseHover
        LinkLabel2.ForeColor = Color.Red
    End Sub

    Private Sub LinkLabel2_MouseLeave(sender As Object, e As EventArgs) Handles LinkLabel2.MouseLeave
        LinkLabel2.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' A key equal to the fixed string is saved and unlocks the same controls that Form1_Load
    ''' enables for a stored key, so the result persists.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        If MaskedTextBox1.Text = "XXXXX-XXXXX-XXXXX-XXXXX" Then
            My.Settings.Lizenz = MaskedTextBox1.Text
            My.Settings.Save()
            ButtonItem2.Enabled = True
            ButtonItem11.Enabled = True
            PictureBox1.Visible = True
            Panel1.Visible = False
            LinkLabel2.Visible = False
            DesktopAlert.AlertPosition = eAlertPosition.TopRight
            DesktopAlert.AlertColor = eDesktopAlertColor.Purple
            DesktopAlert.AutoCloseTimeOut = 10

            DesktopAlert.TextMarkupEnabled = True
            DesktopAlert.Show("<b>MwSt. 2018</b><br />Alle Funktionen wurden aktiviert." _
                              & "<br /><br /> <b>Vielen Dank ♥</b>", My.Resources.geschenk)
        Else
            Dim msgResult As MsgBoxResult = MessageBoxEx.Show("Der von Ihnen eingegebene Lizenzschlüssel ist nicht korrekt." _
                & vbNewLine & vbNewLine & "Klicken Sie auf <Wiederholen> um den Schlüssel erneut " _
                & vbNewLine & "einzugeben oder klicken Sie auf <Abbrechen> um den Vorgang" _
                & vbNewLine & "abzubrechen.", "Fehler", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error)
            'msgResult enthält nun die Benutzerauswahl: Retry oder Cancel.
            Select Case msgResult
                ' Cancel returns to the locked layout with the entry link, while Retry keeps the
                ' panel open with an empty, focused key box.
                Case Windows.Forms.DialogResult.Cancel
                    PictureBox1.Visible = False
                    Panel1.Visible = False
                    LinkLabel2.Visible = True
                Case Windows.Forms.DialogResult.Retry
                    Panel1.Visible = True
                    MaskedTextBox1.Text = ""
                    MaskedTextBox1.Select()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Key filter and trigger for the net-to-gross calculation.
    ''' </summary>
    Private Sub netto_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles netto.KeyPress
        Select Case Asc(e.KeyChar)
            ' Character 22 is Ctrl+V. The whole field is replaced by the clipboard text, and
            ' Handled stops the default paste from inserting it a second time.
            Case 22 'STRG + V
                netto.Select()
                netto.Clear()
                netto.SelectedText = My.Computer.Clipboard.GetText
                e.Handled = True
            ' Codes 44 to 57 pass through unhandled. That range covers the comma, minus, period,
            ' slash and the digits 0 to 9.
            Case 44 To 57 'Zahlen 0 to 9 and 44 to 57

            ' Character 3 is Ctrl+C, which copies netto through ButtonItem7_Click and shows its
            ' toast.
            Case 3 'STRG + C
                ButtonItem7_Click(Nothing, Nothing)

            Case 13
                ' Handled keeps the Enter key itself out of the field.
                e.Handled = True

                ' The tax is rounded to two places before brutto is built from it, so the shown
                ' brutto always equals netto plus the shown tax. Example at 19 %: netto 10.05
                ' gives 1.9095, shown as 1.91, so brutto is 11.96. An empty or non-numeric netto
                ' or rate shows a toast.
                Try
                    ' CDbl and the implicit conversion of mwstsatz.Text both parse with the
                    ' current culture. Under a culture with a decimal comma, "10,05" is read as
                    ' 10.05, and Format writes the comma back.
                    Dim mwertsteuer As Double = (CDbl(netto.Text) * mwstsatz.Text) / 100
                    mwstanteil.Text = Format(mwertsteuer, "0.00")

                    Dim bruttowert As Double = CDbl(netto.Text) + CDbl(mwstanteil.Text)
                    brutto.Text = Format(bruttowert, "0.00")
                Catch ex As Exception
                    ToastNotification.ToastBackColor = Color.Crimson
                    ToastNotification.Show(Me, "Keine Wert vorhanden oder unvollständig", My.Resources.achtung, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
                End Try

            ' Backspace passes through so the field stays editable. Every other character, letters
            ' included, is dropped by Case Else.
            Case 8 'backspace

            Case Else
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' Every change in netto's visibility puts the focus on it, which includes the form first
    ''' appearing. Shown runs afterwards and can still move the focus.
    ''' </summary>
    Private Sub netto_VisibleChanged(sender As Object, e As EventArgs) Handles netto.VisibleChanged
        netto.Select()
    End Sub

    ''' <summary>
    ''' Uses the same key rules as netto_KeyPress1, but Enter runs the gross-to-net calculation and
    ''' Ctrl+C copies brutto through ButtonItem9_Click.
    ''' </summary>
    Private Sub brutto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles brutto.KeyPress
        Select Case Asc(e.KeyChar)
            Case 22 'STRG + V
                brutto.Select()
                brutto.Clear()
                brutto.SelectedText = My.Computer.Clipboard.GetText
                e.Handled = True
            Case 13
                e.Handled = True
                ' This reverses the rate: the factor is 1 + rate/100, so 19 gives 1.19. Example:
                ' brutto 10 becomes 10 / 1.19 = 8.4034, shown as 8.40. An empty or non-numeric
                ' brutto or rate shows a toast.
                Try
                    Dim MwStFaktor As Double = 1 + (mwstsatz.Text / 100)
                    Dim Nettowert As Double = CDbl(brutto.Text) / MwStFaktor
                    netto.Text = Format(Nettowert, "0.00")
                    ' The tax is brutto minus the already rounded netto, so the shown net plus the
                    ' shown tax always gives the entered gross. Brutto 10 at 19 gives netto 8,40
                    ' and tax 1,60.
                    Dim Steuerwert As Double = CDbl(brutto.Text) - CDbl(netto.Text)
                    mwstanteil.Text = Format(Steuerwert, "0.00")
                Catch ex As Exception
                    ToastNotification.ToastBackColor = Color.Crimson
                    ToastNotification.Show(Me, "Keine Wert vorhanden oder unvollständig", My.Resources.achtung, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
                End Try
            Case 44 To 57 'Zahlen 0 to 9 and 44 to 57
            Case 3 'STRG + C
                ButtonItem9_Click(Nothing, Nothing)
            Case 8 'backspace
            Case Else
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' Opens the website. The two handlers below turn the label red under the mouse and blue again
    ''' when the mouse leaves.
    ''' </summary>
    Private Sub LabelX2_Click(sender As Object, e As EventArgs) Handles LabelX2.Click
        Process.Start("http://www.vendor.example")
    End Sub

    Private Sub LabelX2_MouseHover(sender As Object, e As EventArgs) Handles LabelX2.MouseHover
        LabelX2.ForeColor = Color.Red
    End Sub

    Private Sub LabelX2_MouseLeave(sender As Object, e As EventArgs) Handles LabelX2.MouseLeave
        LabelX2.ForeColor = Color.Blue
    End Sub


    Private Sub netto_TextChanged(sender As Object, e As EventArgs) Handles netto.TextChanged

    End Sub
End Class
