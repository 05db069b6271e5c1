''' <summary>
''' Lets the user choose colour tables for three group panels, a form style, number colours and
''' start options, and adds or removes the program from the current user's Windows autostart. On
''' load, the controls are filled from My.Settings. The three panel combo boxes and the style combo
''' box apply and save their choice at once, and the panel choices are mirrored onto Form1's
''' gp_Netto, gp_Steuer and gp_Brutto. Number colours and check boxes are saved only by ButtonX1,
''' which also recolours the netto, mwstanteil and brutto labels on Form1 and frmKleines before
''' closing. Colours are stored as ARGB integers written as decimal strings.
''' </summary>
Public Class frmSettings
    Private Sub frmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor = Cursors.WaitCursor

        SuperTabControl1.SelectedTabIndex = 0
        ' Setting SelectedIndex raises the SelectedIndexChanged handlers below whenever the index
        ' changes, so loading also reapplies the saved colour tables to this form's and Form1's
        ' panels and saves the settings again.
        ComboBoxEx1.SelectedIndex = My.Settings.Gruppe1Farbe
        ComboBoxEx2.SelectedIndex = My.Settings.Gruppe2Farbe
        ComboBoxEx3.SelectedIndex = My.Settings.Gruppe3Farbe
        ' Changing this index likewise runs ComboBoxEx4's handler, which sets StyleManager1's
        ' style.
        ComboBoxEx4.SelectedIndex = My.Settings.FormStyle
        ' CType parses the stored string as a signed Integer and Color.FromArgb rebuilds the
        ' colour from it, so a stored value that does not parse throws here.
        ColorPickerButton2.SelectedColor = Color.FromArgb(CType(My.Settings.ZahlNetto, Integer))
        ColorPickerButton3.SelectedColor = Color.FromArgb(CType(My.Settings.ZahlMwSt, Integer))
        ColorPickerButton4.SelectedColor = Color.FromArgb(CType(My.Settings.ZahlBrutto, Integer))
        CheckBoxX1.Checked = My.Settings.Startfeld_Netto
        CheckBoxX2.Checked = My.Settings.Startfeld_Brutto
        chkRechner.Checked = My.Settings.SetRechner
        chkWinRechner.Checked = My.Settings.SetWinRechner
        ' This product name and executable path are the value name and data that ButtonX2 writes
        ' to the Run key; ButtonX3 removes the value by the same name.
        TextBox1.Text = Application.ProductName
        TextBox2.Text = Application.ExecutablePath

        Me.Refresh()
        Cursor = Cursors.Default
    End Sub
    Private Sub ComboBoxEx2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEx2.SelectedIndexChanged

        ' The combo index is cast directly to ePanelColorTable, so the list items must follow that
        ' enumeration's order.
        Me.GroupPanel2.ColorTable = CType(ComboBoxEx2.SelectedIndex, DevComponents.DotNetBar.Controls.ePanelColorTable)
        ' Form1 is reached through its default instance, so the main window changes while this
        ' dialog is still open.
        Form1.gp_Steuer.ColorTable = CType(ComboBoxEx2.SelectedIndex, DevComponents.DotNetBar.Controls.ePanelColorTable)

        ' Saved at once rather than by ButtonX1, so the choice is kept even if the dialog is left
        ' with ButtonX4.
        My.Settings.Gruppe2Farbe = ComboBoxEx2.SelectedIndex
        My.Settings.Save()
    End Sub
    Private Sub ComboBoxEx3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxEx3.SelectedIndexChanged
        Me.GroupPanel3.ColorTable = CType(ComboBoxEx3.SelectedIndex, DevComponents.DotNetBar.Controls.ePanelColorTable)
        Form1.gp_Brutto.ColorTable = CType(ComboBoxEx3.SelectedIndex, DevComponents.DotNetBar.Controls.ePanelColorTable)
        My.Settings.Gruppe3Farbe = ComboBoxEx3.SelectedIndex
        My.Settings.Save()
    End Sub
    Private Sub ComboBoxEx1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEx1.SelectedIndexChanged
        Me.GroupPanel1.ColorTable = CType(ComboBoxEx1.SelectedIndex, DevComponents.DotNetBar.Controls.ePanelColorTable)
        Form1.gp_Netto.ColorTable = CType(ComboBoxEx1.SelectedIndex, DevComponents.DotNetBar.Controls.ePanelColorTable)
        My.Settings.Gruppe1Farbe = ComboBoxEx1.SelectedIndex
        My.Settings.Save()
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.GroupPanel1.ColorTable = DevComponents.DotNetBar.Controls.ePanelColorTable.[Default]
        Me.GroupPanel2.ColorTable = DevComponents.DotNetBar.Controls.ePanelColorTable.[Default]
        Me.GroupPanel3.ColorTable = DevComponents.DotNetBar.Controls.ePanelColorTable.[Default]
        ' When an index actually changes, the handlers above run, apply Default to Form1's panels
        ' as well, and save. The explicit assignments and Save below also cover boxes that were
        ' already at 0.
        Me.ComboBoxEx1.SelectedIndex = 0
        Me.ComboBoxEx2.SelectedIndex = 0
        Me.ComboBoxEx3.SelectedIndex = 0
        My.Settings.Gruppe1Farbe = 0
        My.Settings.Gruppe2Farbe = 0
        My.Settings.Gruppe3Farbe = 0

        My.Settings.Save()
    End Sub
    Private Sub ComboBoxEx4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEx4.SelectedIndexChanged
        ' The index is cast to eStyle, so this list must follow that enumeration's order.
        StyleManager1.ManagerStyle = CType(ComboBoxEx4.SelectedIndex, DevComponents.DotNetBar.eStyle)
        My.Settings.FormStyle = ComboBoxEx4.SelectedIndex
        My.Settings.Save()
    End Sub
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Cursor = Cursors.WaitCursor
        My.Settings.Startfeld_Netto = CheckBoxX1.Checked
        My.Settings.Startfeld_Brutto = CheckBoxX2.Checked
        My.Settings.SetRechner = chkRechner.Checked
        My.Settings.SetWinRechner = chkWinRechner.Checked
        ' ToArgb yields a signed Integer, which is stored as its decimal string: the same form
        ' that the load and the lines below parse back.
        My.Settings.ZahlNetto = ColorPickerButton2.SelectedColor.ToArgb.ToString
        My.Settings.ZahlMwSt = ColorPickerButton3.SelectedColor.ToArgb.ToString
        My.Settings.ZahlBrutto = ColorPickerButton4.SelectedColor.ToArgb.ToString
        My.Settings.Save()

        ' The colours are read back from the saved strings rather than from the pickers, so the
        ' labels show exactly what was stored.
        Form1.netto.ForeColor = Color.FromArgb(CType(My.Settings.ZahlNetto, Integer))
        Form1.mwstanteil.ForeColor = Color.FromArgb(CType(My.Settings.ZahlMwSt, Integer))
        Form1.brutto.ForeColor = Color.FromArgb(CType(My.Settings.ZahlBrutto, Integer))

        frmKleines.netto.ForeColor = Color.FromArgb(CType(My.Settings.ZahlNetto, Integer))
        frmKleines.mwstanteil.ForeColor = Color.FromArgb(CType(My.Settings.ZahlMwSt, Integer))
        frmKleines.brutto.ForeColor = Color.FromArgb(CType(My.Settings.ZahlBrutto, Integer))

        Cursor = Cursors.Default
        Me.Close()
    End Sub
    Public Function AutostartAdd(ByVal AppName As String, ByVal AppPath As String, ByVal AllUsers As Boolean) As Boolean
        'Autostart eintragen

        Dim regkey1 As Microsoft.Win32.RegistryKey
        regkey1 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run\", True)
        Try
            ' Windows starts each value under this per-user Run key at logon. An existing value
            ' with the same AppName is overwritten.
            regkey1.SetValue(AppName, AppPath)
            regkey1.Close()
            Return True
        Catch ex As Exception
            regkey1.Close()

            Return False
        End Try
    End Function

    Public Function AutostartAdd(ByVal AppName As String, ByVal AppPath As String)
        ' This overload forwards with AllUsers set to True.
        Return AutostartAdd(AppName, AppPath, True)
    End Function

    Public Function AutostartDelete(ByVal AppName As String, ByVal AllUsers As Boolean) As Boolean
        'Autostart löschen

        Dim regkey1 As Microsoft.Win32.RegistryKey
        regkey1 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run\", True)
        Try
            ' GetValue gives Nothing for a missing name, and CStr turns that into a zero-length
            ' string. Deletion is then skipped, and the method still returns True.
            If Len(CStr(regkey1.GetValue(AppName))) > 0 Then
                regkey1.DeleteValue(AppName)
            End If
            regkey1.Close()
            Return True
        Catch ex As Exception
            regkey1.Close()
            Return False
        End Try
    End Function

    Public Function AutostartDelete(ByVal AppName As String) As Boolean
        ' This overload forwards with AllUsers set to True.
        Return AutostartDelete(AppName, True)
    End Function
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' The toast below is shown whatever AutostartAdd returns.
        AutostartAdd(TextBox1.Text, TextBox2.Text, True)

        DevComponents.DotNetBar.ToastNotification.Show(Me, _
                                               "In den Autostart eingetragen!", _
                                               DevComponents.DotNetBar.eToastPosition.BottomCenter)
    End Sub
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        ' The value is removed by the name in TextBox1, so this only matches an entry that was
        ' added under the same product name.
        AutostartDelete(TextBox1.Text)

        DevComponents.DotNetBar.ToastNotification.Show(Me, _
                                              "Ausgetragen !", _
                                              DevComponents.DotNetBar.eToastPosition.BottomCenter)
    End Sub
    Private Sub ButtonX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX4.Click
        Me.Close()
    End Sub
    Private Sub ButtonX5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonX5.Click
        If DevComponents.DotNetBar.MessageBoxEx.Show(Me, "Es werden alle Einstellungen inkl. der Registrierung auf zurückgesetzt. <br/><br/>Möchten Sie wirklich fortfahren?", "ACHTUNG", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
            ' Reset returns every user setting to its default, including the colours, panel tables
            ' and start options.
            My.Settings.Reset()
            ' Ends the process at once with exit code 0, so the program next starts with the
            ' default settings. Environment.Exit disposes no form, so the main window's tray icon
            ' is hidden first, as its tray menu's "Beenden" does.
            Form1.NotifyIcon1.Visible = False
            Environment.Exit(0)
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' These fixed ARGB strings are in the same decimal form that ButtonX1 stores, and netto
        ' and brutto share one value. They are saved immediately, unlike picker changes, which
        ' wait for ButtonX1.
        My.Settings.ZahlNetto = "-16777216"
        My.Settings.ZahlMwSt = "-47872"
        My.Settings.ZahlBrutto = "-16777216"
        My.Settings.Save()

        ' Only the pickers are refreshed here. The labels on Form1 and frmKleines keep their old
        ' colours until ButtonX1 applies the settings.
        ColorPickerButton2.SelectedColor = Color.FromArgb(CType(My.Settings.ZahlNetto, Integer))
        ColorPickerButton3.SelectedColor = Color.FromArgb(CType(My.Settings.ZahlMwSt, Integer))
        ColorPickerButton4.SelectedColor = Color.FromArgb(CType(My.Settings.ZahlBrutto, Integer))
    End Sub
End Class
