' Runs a small VAT calculator window: a net, VAT or gross amount is typed in, Enter fills the
' other two fields from the rate in mwstsatz, and each result can be copied to the clipboard. Key
' handlers on the form and on the netto and brutto fields filter input and route Ctrl+V, Ctrl+C
' and Enter. The shared state is the three text fields, whose contents decide whether the copy
' buttons are enabled. My.Settings keeps the window position and the stay-on-top choice between
' runs. Switching views hands the current values to Form1 and shows it.
Imports DevComponents.DotNetBar
Public Class frmKleines


    Private Sub frmKleines_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' FormClosed also fires when Escape closes the form, so every close path goes through this
        ' prompt.
        Dim result As DialogResult = MessageBoxEx.Show("Wollen Sie das komplette Programm beenden?" & vbCrLf & vbCrLf & "Falls Sie nur die Ansicht wechseln wollten, dann" & vbCrLf & "klicken Sie beim nächsten Mal einfach auf den " & vbCrLf & "Button mit dem Pfeil unten links im Fenster." & vbCrLf & vbCrLf & "Klicken Sie auf <NEIN> um die Ansicht zu wechseln" & vbCrLf & "ohne das Programm zu beenden.", "MwSt. 2014 beenden", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

        Select Case result
            Case System.Windows.Forms.DialogResult.Yes
                ' Yes saves the position before exiting, so the next Load can restore it.
                My.Settings.StartKleinTop = Me.Top
                My.Settings.StartKleinLeft = Me.Left
                My.Settings.Save()
                Application.Exit()
            Case System.Windows.Forms.DialogResult.No
                'Zurück in die Große Ansicht ohne nachzufragen:
                Form1.Show()
        End Select
    End Sub

    Private Sub frmKleines_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' KeyPreview makes frmKleines_KeyPress see each key before the focused text box does.
        Me.KeyPreview = True

        ButtonX1.Enabled = False
        ButtonX2.Enabled = False
        ButtonX3.Enabled = False

        ' The copy buttons start enabled only for fields that already hold text.
        If netto.TextLength > 0 Then ButtonX1.Enabled = True
        If mwstanteil.TextLength > 0 Then ButtonX2.Enabled = True
        If brutto.TextLength > 0 Then ButtonX3.Enabled = True

        Cursor = Cursors.WaitCursor

        Call Satz_einlesen_kleines_Fenster()

        If My.Settings.VorderCheckKlein = True Then
            SwitchButton1.Value = True
        Else
            SwitchButton1.Value = False
        End If

        Me.Top = My.Settings.StartKleinTop
        Me.Left = My.Settings.StartKleinLeft

        ' A saved Left of 0 is treated as having no stored position, so the window is centered
        ' instead.
        If My.Settings.StartKleinLeft = 0 Then
            Me.CenterToScreen()
        End If

        ' The settings hold colours as ARGB integers, which Color.FromArgb turns back into
        ' colours.
        netto.ForeColor = Color.FromArgb(CInt(My.Settings.ZahlNetto))
        mwstanteil.ForeColor = Color.FromArgb(CInt(My.Settings.ZahlMwSt))
        brutto.ForeColor = Color.FromArgb(CInt(My.Settings.ZahlBrutto))

        Cursor = Cursors.Default
    End Sub

    Private Sub frmKleines_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' This runs before the text box's own KeyPress handler because of KeyPreview.
        Select Case Asc(e.KeyChar)
            ' Code 27 is Escape; closing raises frmKleines_FormClosed and its exit prompt.
            Case 27
                Me.Close()
            ' Code 110 is a lowercase n, which clears all three fields; the field's own handler
            ' then suppresses the character because it lies outside 44 to 57.
            Case 110
                mwstanteil.Clear()
                netto.Clear()
                brutto.Clear()
                ButtonX1.Enabled = False
                ButtonX2.Enabled = False
                ButtonX3.Enabled = False
                netto.Select()
        End Select

        ' KeyPress fires before the typed character reaches the text box, so this check reads the
        ' text as it was before this key. Any non-empty string compares greater than "".
        If netto.Text > "" Or brutto.Text > "" Then
            ButtonX1.Enabled = True
            ButtonX2.Enabled = True
            ButtonX3.Enabled = True
        Else
            ButtonX1.Enabled = False
            ButtonX2.Enabled = False
            ButtonX3.Enabled = False
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' Each item gets a leading "|", so items 19 and 7 give "|19|7".
        strAllItems = ""

        For Each item As Object In mwstsatz.Items
            strAllItems = strAllItems & "|" & CStr(item)
        Next

        ' Passing Me makes this form the owner of frmOpt1.
        frmOpt1.Show(Me)

    End Sub

    'Berechnung MEHRWERTSTEUERN!!!

    Private Sub brutto_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles brutto.KeyPress

        Select Case Asc(e.KeyChar)
            ' Code 22 is Ctrl+V: the field is replaced, not appended to, and e.Handled stops the
            ' default paste from inserting the text a second time.
            Case 22
                brutto.Select()
                brutto.Clear()
                brutto.SelectedText = My.Computer.Clipboard.GetText
                e.Handled = True
            Case 13
                e.Handled = True

                Try
                    Dim MwStFaktor As Double

                    ' mwstsatz.Text holds the rate in percent and is converted as a number, so 19 gives the
                    ' factor 1.19.
                    MwStFaktor = 1 + mwstsatz.Text / 100

                    Dim brutto_geteilt As Double

                    ' The gross amount divided by the factor gives net, e.g. 100 / 1.19 = 84.0336.
                    ' Empty or non-numeric text in either field shows the "Kein Wert!" toast.
                    brutto_geteilt = brutto.Text / MwStFaktor

                    ' Net is rounded to two decimals before the VAT is derived from it.
                    netto.Text = Format(brutto_geteilt, "0.00")

                    ' VAT is gross minus the rounded net, so the three fields always add up: 100
                    ' at 19 percent gives net 84.03 and VAT 15.97. Setting netto.Text also moves
                    ' focus to netto through netto_TextChanged.
                    mwstanteil.Text = Format(brutto.Text - netto.Text, "0.00")
                Catch ex As Exception
                    ' ToastBackColor is a shared setting, so every toast sets its own colour right
                    ' before Show.
                    DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.Crimson
                    DevComponents.DotNetBar.ToastNotification.Show(Me, "Kein Wert!", My.Resources.achtung, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
                End Try

            ' Codes 44 to 57 also let ',', '-', '.' and '/' through along with the digits.
            Case 44 To 57
                '-- 0-9 , OK    
            Case 3
                ' Code 3 is Ctrl+C, which copies the gross value through the button handler.
                ButtonX3_Click(Nothing, Nothing) 'STRG + C
            Case 8 '--löschen
            Case Else
                ' Any other key, letters included, is swallowed.
                e.Handled = True
        End Select
    End Sub
    ''' <summary>
    ''' Mirrors brutto_KeyPress1, but Enter here computes VAT and gross from net.
    ''' </summary>
    Private Sub netto_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles netto.KeyPress

        Select Case Asc(e.KeyChar)
            Case 22
                netto.Select()
                netto.Clear()
                netto.SelectedText = My.Computer.Clipboard.GetText
                e.Handled = True
            Case 44 To 57
                '-- 0-9 , OK    
            Case 3
                ButtonX1_Click(Nothing, Nothing) 'STRG + C
            Case 13
                e.Handled = True

                Try
                    Dim Steuerbetrag As Double

                    ' Net times the rate in percent, e.g. 100 * 19 / 100 = 19. Empty or non-numeric
                    ' text shows the "Kein Wert!" toast.
                    Steuerbetrag = netto.Text * mwstsatz.Text / 100
                    ' VAT is rounded to two decimals first, and the gross then adds this rounded
                    ' amount.
                    mwstanteil.Text = Format(Steuerbetrag, "0.00")

                    ' Dividing by 1 turns the VAT text into a Double, so + adds numbers rather
                    ' than joining strings: 100 at 19 percent gives 19.00 and 119.00.
                    brutto.Text = Format(netto.Text + (mwstanteil.Text / 1), "0.00")
                Catch ex As Exception
                    DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.Crimson
                    DevComponents.DotNetBar.ToastNotification.Show(Me, "Kein Wert!", My.Resources.achtung, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
                End Try
            Case 8 '--löschen
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub netto_TextChanged(sender As System.Object, e As System.EventArgs) Handles netto.TextChanged
        ' Any change to netto, including one written by the gross calculation, moves focus to this
        ' field.
        netto.Select()
    End Sub


    Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
        Try
            ' Clipboard.SetText throws on an empty string, so an empty field shows the "Kein
            ' Wert!" toast instead of "Kopiert".
            Clipboard.Clear()
            Clipboard.SetText(netto.Text)

            DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.Green

            DevComponents.DotNetBar.ToastNotification.Show(Me, "Kopiert", My.Resources.zwischenablage, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
        Catch ex As Exception
            DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.Crimson

            DevComponents.DotNetBar.ToastNotification.Show(Me, "Kein Wert!", My.Resources.achtung, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
        End Try
    End Sub


    Private Sub ButtonX2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX2.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(mwstanteil.Text)
            DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.Green

            DevComponents.DotNetBar.ToastNotification.Show(Me, "Kopiert", My.Resources.zwischenablage, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
        Catch ex As Exception
            DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.Crimson
            DevComponents.DotNetBar.ToastNotification.Show(Me, "Kein Wert!", My.Resources.achtung, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
        End Try
    End Sub

    Private Sub ButtonX3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX3.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(brutto.Text)
            DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.Green

            DevComponents.DotNetBar.ToastNotification.Show(Me, "Kopiert", My.Resources.zwischenablage, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
        Catch ex As Exception
            DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.Crimson
            DevComponents.DotNetBar.ToastNotification.Show(Me, "Kein Wert!", My.Resources.achtung, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
        End Try
    End Sub


    Private Sub ButtonX4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX4.Click
        ' Clearing the fields and disabling the copy buttons matches the n key in
        ' frmKleines_KeyPress.
        netto.Clear()
        mwstanteil.Clear()
        brutto.Clear()
        ButtonX1.Enabled = False
        ButtonX2.Enabled = False
        ButtonX3.Enabled = False
        netto.Select()
    End Sub

    Private Sub ButtonX5_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX5.Click
        ' The position is saved before hiding so this window reopens in the same place.
        My.Settings.StartKleinTop = Me.Top
        My.Settings.StartKleinLeft = Me.Left
        My.Settings.Save()

        ' Form1 gets the rate as well as the three amounts, so it shows the same calculation.
        Form1.netto.Text = netto.Text
        Form1.brutto.Text = brutto.Text
        Form1.mwstanteil.Text = mwstanteil.Text
        Form1.mwstsatz.Text = mwstsatz.Text
        Me.Hide()
        Form1.Show()
    End Sub

    Private Sub SwitchButton1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles SwitchButton1.ValueChanged
        ' Each change is saved right away, so the stay-on-top choice carries over to the next
        ' start through Load.
        If SwitchButton1.Value = True Then
            Me.TopMost = True
            My.Settings.VorderCheckKlein = SwitchButton1.Value
            My.Settings.Save()
        End If

        If SwitchButton1.Value = False Then
            Me.TopMost = False
            My.Settings.VorderCheckKlein = SwitchButton1.Value
            My.Settings.Save()
        End If
    End Sub

End Class
