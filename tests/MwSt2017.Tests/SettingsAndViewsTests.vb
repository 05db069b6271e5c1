Imports System.Reflection
Imports Microsoft.Win32
Imports MwSt2017.My
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports Application = System.Windows.Forms.Application

' Rate editor, save menu, always on top, compact view, settings dialog, autostart, reset and tray.
Public Class SettingsAndViewsTests

    ' The compact view opened from the main window, its item unlocked as the licence would.
    Private Shared Sub Compact(f As Form1, steps As Action(Of frmKleines))
        ' ButtonItem11 starts disabled in the free version, so it is enabled by hand before
        ' PerformClick. The steps are handed over before the click because they belong to the
        ' compact view opened by it.
        f.ButtonItem11.Enabled = True
        Ui.During(steps)
        f.ButtonItem11.PerformClick()
    End Sub

    Private Shared Sub Settings(f As Form1, steps As Action(Of frmSettings))
        ' ButtonItem15 opens the settings; the steps are passed before the click, as in Compact.
        Ui.During(steps)
        f.ButtonItem15.PerformClick()
    End Sub

    Private Shared Sub Follow(link As LinkLabel)
        ' OnLinkClicked is protected, so reflection calls it with the first link. This raises
        ' LinkClicked as a mouse click on that link would, without needing the link's position on
        ' screen.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    Private Shared Function Items(box As ListControl) As String
        ' A combo box gives its own items; any other control is cast to ListBox, which throws for
        ' a ListControl of another kind. Items are joined with a bar through their ToString, so 19
        ' and 7 give 19|7, and an empty list gives an empty string.
        Dim list As Collections.IEnumerable = If(TryCast(box, ComboBox)?.Items, DirectCast(box, ListBox).Items)
        Return String.Join("|", list.Cast(Of Object))
    End Function

    Private Shared Function Panels(f As Form1) As ePanelColorTable()
        ' The order net, tax, gross matches the order of the three colour combo boxes and
        ' GroupPanel1 to GroupPanel3 in the settings dialog.
        Return {f.gp_Netto.ColorTable, f.gp_Steuer.ColorTable, f.gp_Brutto.ColorTable}
    End Function

    <Fact>
    Sub RateEditorAddsMovesDeletesAndSaves()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   Ui.During(Of frmOpt1)(Sub(o)
                       Assert.Equal("19|7", Items(o.ListBox1))
                       ' The letters and the bar are dropped as they are typed, leaving 16. Adding
                       ' it and then 5,5 gives 19|7|16|5,5, and Button1 is disabled after the
                       ' second add.
                       Ui.Type(o.TextBox1, "16a|%")
                       Assert.Equal("16", o.TextBox1.Text)
                       o.Button1.PerformClick()
                       Ui.Type(o.TextBox1, "5,5")
                       o.Button1.PerformClick()
                       Assert.False(o.Button1.Enabled)
                       o.ListBox1.SelectedIndex = 3
                       ' Index 3 is 5,5. btnFirst followed by ButtonX6 leaves it second, in
                       ' 19|5,5|7|16, and ButtonX3 with ButtonX5 then moves it to third.
                       o.btnFirst.PerformClick()
                       o.ButtonX6.PerformClick()
                       Assert.Equal("19|5,5|7|16", Items(o.ListBox1))
                       o.ButtonX3.PerformClick()
                       o.ButtonX5.PerformClick()
                       Assert.Equal("19|7|5,5|16", Items(o.ListBox1))
                       ' With nothing selected, the move buttons must leave the order unchanged.
                       o.ListBox1.ClearSelected()
                       o.ButtonX6.PerformClick()
                       o.ButtonX3.PerformClick()
                       Assert.Equal("19|7|5,5|16", Items(o.ListBox1))
                       ' Rates 19 and 16 are selected together and deleted with ButtonX1, and
                       ' ButtonX2 follows the deletion.
                       o.ListBox1.SetSelected(0, True)
                       o.ListBox1.SetSelected(3, True)
                       o.ButtonX1.PerformClick()
                       o.ButtonX2.PerformClick()
                   End Sub)
                   ' Following LinkLabel3 is what stores the list. Each rate is written with a
                   ' leading bar, so 7 and 5,5 become |7|5,5, and both the main window's list and
                   ' the compact view's list are updated.
                   Follow(f.LinkLabel3)
                   Assert.Equal("|7|5,5", MySettings.Default.MwSt_Saetze)
                   Assert.Equal("7|5,5", Items(f.mwstsatz))
                   Assert.Equal("7|5,5", Items(MyProject.Forms.frmKleines.mwstsatz))
                   f = Ui.Start()
                   Assert.Equal("7|5,5", Items(f.mwstsatz))
                   ' With every rate deleted and saved the program still starts, with an empty list.
                   Ui.During(Of frmOpt1)(Sub(o)
                       o.ListBox1.SetSelected(0, True)
                       o.ListBox1.SetSelected(1, True)
                       o.ButtonX1.PerformClick()
                       o.ButtonX2.PerformClick()
                   End Sub)
                   Follow(f.LinkLabel3)
                   ' With no rate left, the stored string is empty rather than a lone bar.
                   Assert.Equal("", MySettings.Default.MwSt_Saetze)
                   Assert.Empty(Ui.Start().mwstsatz.Items)
               End Sub)
    End Sub

    <Fact>
    Sub SaveMenuKeepsRateAndPosition()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   ' ButtonItem2 is enabled by hand as in the licensed version. ButtonItem3 keeps
                   ' the chosen rate and ButtonItem4 the window position, and the next start reads
                   ' both back.
                   f.ButtonItem2.Enabled = True
                   f.mwstsatz.SelectedIndex = 1
                   f.ButtonItem3.PerformClick()
                   f.Location = New Point(40, 30)
                   f.ButtonItem4.PerformClick()
                   f = Ui.Start()
                   Assert.Equal("7", f.mwstsatz.Text)
                   Assert.Equal(New Point(40, 30), f.Location)
                   f.ButtonItem2.Enabled = True
                   f.ButtonItem5.PerformClick()
                   ' ButtonItem5 centres the window in its screen's working area. The test allows
                   ' one pixel either way for the rounding of the halves, and the centred place
                   ' must also survive a restart.
                   Dim area = Screen.FromControl(f).WorkingArea, centred = f.Location
                   Assert.InRange(centred.X - (area.Width - f.Width) \ 2, -1, 1)
                   Assert.InRange(centred.Y - (area.Height - f.Height) \ 2, -1, 1)
                   Assert.Equal(centred, Ui.Start().Location)
               End Sub)
    End Sub

    <Fact>
    Sub AlwaysOnTopFollowsBothSwitches()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   ' The main switch sets TopMost at once. The compact view has its own switch,
                   ' and ButtonX5 leaves the compact view.
                   Ui.Click(f.SwitchButton1)
                   Assert.True(f.TopMost)
                   Compact(f, Sub(k)
                       Ui.Click(k.SwitchButton1)
                       Assert.True(k.TopMost)
                       k.ButtonX5.PerformClick()
                   End Sub)
                   ' After a restart the main window is still on top and the compact view opens on
                   ' top. Turning the compact switch off is stored in VorderCheckKlein, and
                   ' turning the main switch off also holds for the next start.
                   f = Ui.Start()
                   Assert.True(f.TopMost And f.SwitchButton1.Value)
                   Compact(f, Sub(k)
                       Assert.True(k.TopMost)
                       Ui.Click(k.SwitchButton1)
                       Assert.False(k.TopMost)
                       k.ButtonX5.PerformClick()
                   End Sub)
                   Ui.Click(f.SwitchButton1)
                   Assert.False(f.TopMost)
                   Assert.False(Ui.Start().TopMost)
                   Assert.False(MySettings.Default.VorderCheckKlein)
               End Sub)
    End Sub

    <Fact>
    Sub CompactViewCalculatesCopiesClearsEditsRatesAndHandsBack()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   f.mwstsatz.SelectedIndex = 1
                   Ui.Type(f.netto, "200" & vbCr)
                   Compact(f, Sub(k)
                       ' The compact view hides the main window and takes over its rate and
                       ' values: 200 at 7 % gives 14,00 and 214,00.
                       Assert.False(f.Visible)
                       Assert.Equal({"7", "200", "14,00", "214,00"}, {k.mwstsatz.Text, k.netto.Text, k.mwstanteil.Text, k.brutto.Text})
                       Assert.True(k.ButtonX1.Enabled)
                       ' Typing n clears all three fields and disables ButtonX1. After that, 50
                       ' gives 3,50 tax and 53,50 gross, which ButtonX3 copies.
                       Ui.Type(k.netto, "n")
                       Assert.Equal("", k.netto.Text & k.mwstanteil.Text & k.brutto.Text)
                       Assert.False(k.ButtonX1.Enabled)
                       Ui.Type(k.netto, "50" & vbCr)
                       Assert.Equal({"3,50", "53,50"}, {k.mwstanteil.Text, k.brutto.Text})
                       k.ButtonX3.PerformClick()
                       Assert.Equal("53,50", Clipboard.GetText())
                       Assert.Contains("Kopiert", Ui.Shown(k))
                       k.ButtonX4.PerformClick()
                       Assert.False(k.ButtonX2.Enabled)
                       ' Enter without an amount shows a toast; Ctrl+V puts the clipboard's text in the field.
                       Dim toasts = Function() Ui.Texts(k).Count(Function(t) t = "Kein Wert!")
                       Ui.Type(k.brutto, vbCr)
                       Assert.Equal(1, toasts())
                       Clipboard.SetText("50 EUR")
                       Ui.Type(k.netto, ChrW(22))
                       Assert.Equal("50 EUR", k.netto.Text)
                       Ui.Type(k.netto, vbCr)
                       Assert.Equal(2, toasts())
                       Clipboard.SetText("119")
                       Ui.Type(k.brutto, ChrW(22))
                       ' With 119 pasted as gross and index 0 chosen, 119 / 1,19 gives 100,00 net
                       ' and 19,00 tax.
                       k.mwstsatz.SelectedIndex = 0
                       Ui.Type(k.brutto, vbCr)
                       Assert.Equal({"100,00", "19,00"}, {k.netto.Text, k.mwstanteil.Text})
                       k.Location = New Point(60, 50)
                       k.ButtonX5.PerformClick()
                   End Sub)
                   ' Back through the arrow button the main window takes input again, not only through Esc.
                   Assert.True(f.Visible And f.netto.CanFocus)
                   ' Going back hands the compact view's rate and values to the main window, and
                   ' the gross field keeps the pasted 119 as it was.
                   Assert.Equal({"19", "100,00", "19,00", "119"}, {f.mwstsatz.Text, f.netto.Text, f.mwstanteil.Text, f.brutto.Text})
                   f = Ui.Start()
                   Compact(f, Sub(k)
                       ' The compact view's position from the first visit must survive the
                       ' restart.
                       Assert.Equal(New Point(60, 50), k.Location)
                       ' LinkLabel1 opens the rate editor from the compact view. A rate added
                       ' there and saved with ButtonX2 appears in the compact list straight away.
                       Follow(k.LinkLabel1)
                       Dim o = Ui.OpenForm(Of frmOpt1)()
                       Ui.Type(o.TextBox1, "10")
                       o.Button1.PerformClick()
                       o.ButtonX2.PerformClick()
                       Assert.Equal("19|7|10", Items(k.mwstsatz))
                       k.ButtonX4.PerformClick()
                       ' Typing 5 and then 0 in the gross field gives no calculation, so ButtonX2
                       ' answers with the Kein Wert! toast.
                       Ui.Type(k.brutto, "5")
                       Ui.Type(k.brutto, "0")
                       k.ButtonX2.PerformClick()
                       Assert.Contains("Kein Wert!", Ui.Shown(k))
                       ' Esc asks whether to end the program. Answering No returns to the main
                       ' window, which then shows the new rate list.
                       Ui.Answer("MwSt. 2014 beenden", DialogResult.No)
                       Ui.Type(k.brutto, ChrW(27))
                   End Sub)
                   Assert.True(f.Visible)
                   Assert.Equal("19|7|10", Items(f.mwstsatz))
               End Sub)
    End Sub

    <Fact>
    Sub ClosingTheCompactViewWithYesEndsTheProgram()
        ' The 3 passed to Environment.Exit in this branch is the code expected below, after the
        ' program has closed all its forms on the Yes answer.
        If Ui.Alone Then
            Ui.Run(Sub()
                       Compact(Ui.StartNew(), Sub(k)
                           k.Location = New Point(70, 80)
                           Ui.Answer("MwSt. 2014 beenden", DialogResult.Yes)
                           k.Close()
                       End Sub)
                       Ui.Pump(200)
                       Assert.Empty(Application.OpenForms)
                       Environment.Exit(3)
                   End Sub)
        End If
        Assert.Equal(3, Ui.RunAlone("MwSt2017.Tests.SettingsAndViewsTests.ClosingTheCompactViewWithYesEndsTheProgram"))
        Ui.Run(Sub()
                   ' Reload rereads the saved settings instead of the values held in memory, so
                   ' the position set before closing with Yes is seen.
                   MySettings.Default.Reload()
                   Compact(Ui.Start(), Sub(k)
                       Assert.Equal(New Point(70, 80), k.Location)
                       k.ButtonX5.PerformClick()
                   End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub SettingsApplyAndKeepColoursStyleStartFieldAndCalculator()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   ' Indexes 3, 1 and 5 of the colour boxes are expected to give Red, Green and
                   ' Magenta, applied at once to the dialog's panels and the main window's. The
                   ' hint dialog is answered before the settings open.
                   Dim hint As New List(Of String), chosen = {ePanelColorTable.Red, ePanelColorTable.Green, ePanelColorTable.Magenta}
                   Ui.Answer("Update in den Einstellungen", DialogResult.OK, hint)
                   Settings(f, Sub(s)
                       s.ComboBoxEx1.SelectedIndex = 3
                       s.ComboBoxEx2.SelectedIndex = 1
                       s.ComboBoxEx3.SelectedIndex = 5
                       Assert.Equal(chosen, {s.GroupPanel1.ColorTable, s.GroupPanel2.ColorTable, s.GroupPanel3.ColorTable})
                       Assert.Equal(chosen, Panels(f))
                       s.ComboBoxEx4.SelectedIndex = 2
                       ' Index 2 of ComboBoxEx4 is expected to be style 2, both in the dialog and
                       ' after a restart.
                       Assert.Equal(CType(2, eStyle), s.StyleManager1.ManagerStyle)
                       s.SuperTabControl1.SelectedTabIndex = 1
                       Ui.Click(s.ColorPickerButton2)
                       Dim grid = Application.OpenForms.Cast(Of Form).First(Function(p) p.Name = "ColorPicker")
                       ' A click in the grid activates it first, as the window manager does.
                       grid.Activate()
                       Ui.Pump(200)
                       ' The first button with a blue background is clicked. The picker is then
                       ' disposed, and blue later shows as the net text colour in both windows.
                       Ui.Descendants(grid).OfType(Of Button).First(Function(b) b.BackColor = Color.Blue).PerformClick()
                       Assert.True(grid.IsDisposed)
                       s.SuperTabControl1.SelectedTabIndex = 3
                       ' On tab 3, CheckBoxX2 and chkWinRechner each uncheck their partners,
                       ' CheckBoxX1 and chkRechner. The first makes the gross field the start
                       ' field, and the second sets SetWinRechner.
                       Ui.Click(s.CheckBoxX2)
                       Ui.Click(s.chkWinRechner)
                       Assert.False(s.CheckBoxX1.Checked Or s.chkRechner.Checked)
                       s.ButtonX1.PerformClick()
                   End Sub)
                   Assert.Contains("welcher Rechner beim Anklicken des Symbols", hint.Single())
                   Assert.Equal(Color.Blue.ToArgb(), f.netto.ForeColor.ToArgb())
                   Assert.Equal(Color.Blue.ToArgb(), MyProject.Forms.frmKleines.netto.ForeColor.ToArgb())
                   f = Ui.Start()
                   ' Once the settings have been opened, the mark on ButtonItem15 is gone.
                   Assert.Equal("", f.ButtonItem15.NotificationMarkText)
                   Assert.Equal(chosen, Panels(f))
                   Assert.Equal(CType(2, eStyle), f.StyleManager1.ManagerStyle)
                   Assert.Equal(Color.Blue.ToArgb(), f.netto.ForeColor.ToArgb())
                   Assert.Same(f.brutto, f.ActiveControl)
                   Assert.True(MySettings.Default.SetWinRechner)
                   Settings(f, Sub(s)
                       Assert.True(s.CheckBoxX2.Checked And s.chkWinRechner.Checked)
                       ' Following both links and then ButtonX4 is expected to bring the panels
                       ' back to Default and the net text back to black on the next start.
                       Follow(s.LinkLabel1)
                       Follow(s.LinkLabel2)
                       s.ButtonX4.PerformClick()
                   End Sub)
                   f = Ui.Start()
                   Assert.Equal({ePanelColorTable.Default, ePanelColorTable.Default, ePanelColorTable.Default}, Panels(f))
                   Assert.Equal(Color.Black.ToArgb(), f.netto.ForeColor.ToArgb())
               End Sub)
    End Sub

    <Fact>
    Sub AutostartEntryIsWrittenAndRemoved()
        Ui.Run(Sub()
                   ' Mono keeps a key's values per name as opened, so the key is read by the program's name.
                   Dim run = Function() Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run\").GetValue(Application.ProductName)
                   Ui.Answer("Update in den Einstellungen", DialogResult.OK)
                   Settings(Ui.StartNew(), Sub(s)
                       s.SuperTabControl1.SelectedTabIndex = 3
                       ' ButtonX2 writes the executable's path under the program's name, and
                       ' ButtonX3 removes it. The second ButtonX3 runs the removal with no entry
                       ' left.
                       s.ButtonX2.PerformClick()
                       Assert.Equal(Application.ExecutablePath, run())
                       Assert.Contains("In den Autostart eingetragen!", Ui.Shown(s))
                       s.ButtonX3.PerformClick()
                       Assert.Null(run())
                       Assert.Contains("Ausgetragen !", Ui.Shown(s))
                       s.ButtonX3.PerformClick()
                       s.ButtonX4.PerformClick()
                   End Sub)
               End Sub)
    End Sub

    <Fact>
    Sub ResetRestoresTheDefaultsAndEndsTheProgram()
        ' This branch uses Start, not StartNew, so it sees the settings saved below before
        ' RunAlone: three rates with 16 chosen.
        If Ui.Alone Then
            Ui.Run(Sub()
                       Dim f = Ui.Start()
                       Assert.Equal("16", f.mwstsatz.Text)
                       Ui.Answer("Update in den Einstellungen", DialogResult.OK)
                       Settings(f, Sub(s)
                           s.SuperTabControl1.SelectedTabIndex = 4
                           Ui.Answer("ACHTUNG", DialogResult.Yes)
                           ' Answering ACHTUNG with Yes resets the settings and ends the program.
                           ' Exit code 9 is only reached if the program does not end, while 0 is
                           ' expected.
                           s.ButtonX5.PerformClick()
                       End Sub)
                       Environment.Exit(9)
                   End Sub)
        End If
        Ui.Run(Sub()
                   Ui.StartNew()
                   With MySettings.Default
                       .MwSt_Saetze = "|19|7|16"
                       .MwStProzent = "16"
                       .Gruppe2Farbe = 4
                       .Save()
                   End With
               End Sub)
        ' The process ends at once, also with the tray icon docked: no finalizer left to reach the display.
        Dim ending = Stopwatch.StartNew()
        Assert.Equal(0, Ui.RunAlone("MwSt2017.Tests.SettingsAndViewsTests.ResetRestoresTheDefaultsAndEndsTheProgram"))
        ' Twenty seconds bound the whole run, so a process that lingers after the reset fails
        ' here.
        Assert.InRange(ending.ElapsedMilliseconds, 0, 20000)
        Ui.Run(Sub()
                   ' After Reload, the settings are those of a first start: rates 19 and 7 with 19
                   ' chosen, the tax panel back to Default although Gruppe2Farbe was 4, and the
                   ' mark on ButtonItem15 back.
                   MySettings.Default.Reload()
                   Dim f = Ui.Start()
                   Assert.Equal("19|7", Items(f.mwstsatz))
                   Assert.Equal("19", f.mwstsatz.Text)
                   Assert.Equal(ePanelColorTable.Default, f.gp_Steuer.ColorTable)
                   Assert.Equal("1", f.ButtonItem15.NotificationMarkText)
               End Sub)
    End Sub

    <Fact>
    Sub MinimisingHidesToTheTrayAndTheMenuShowsTheWindowAgain()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   ' Minimised by the window manager, as its button does: the form learns it from the display.
                   GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("SetWindowState", BindingFlags.Static Or BindingFlags.NonPublic).Invoke(Nothing, {f.Handle, FormWindowState.Minimized})
                   Ui.Pump(300)
                   ' Minimising hides the window and shows a desktop alert, and the tray menu item
                   ' restores the window to Normal.
                   Assert.False(f.Visible)
                   Assert.Contains(Application.OpenForms.Cast(Of Form), Function(a) a.Name = "DesktopAlert" AndAlso a.Visible AndAlso a.Text.Contains("Das Programm wurde hier minimiert!."))
                   f.MwSt2014ÖffnenToolStripMenuItem.PerformClick()
                   Ui.Pump(100)
                   Assert.True(f.Visible)
                   Assert.Equal(FormWindowState.Normal, f.WindowState)
                   ' The bar shows its buttons again, and a click on "Neu" clears the fields.
                   Ui.Type(f.netto, "5")
                   ' The bar is expected to hold exactly one ToolStrip, with Neu as its first
                   ' item.
                   Dim strip = f.Bar1.Controls.OfType(Of ToolStrip).Single()
                   Dim neu = strip.Items(0)
                   Assert.True(neu.Visible)
                   ' The mouse point is the item's centre, found by integer halves. Move, down and
                   ' up are sent through the protected handlers in that order, as a real click
                   ' produces them, so the item's own click handling runs.
                   Dim at As New MouseEventArgs(MouseButtons.Left, 1, neu.Bounds.X + neu.Width \ 2, neu.Bounds.Y + neu.Height \ 2, 0)
                   For Each name In {"OnMouseMove", "OnMouseDown", "OnMouseUp"}
                       GetType(ToolStrip).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(strip, {at})
                   Next
                   Assert.Equal("", f.netto.Text)
               End Sub)
    End Sub

    <Fact>
    Sub TrayMenuEndsTheProgram()
        If Ui.Alone Then
            Ui.Run(Sub()
                       ' Exit code 9 is only reached if the tray item does not end the program,
                       ' while 0 is expected.
                       Ui.StartNew().BeendenToolStripMenuItem.PerformClick()
                       Environment.Exit(9)
                   End Sub)
        End If
        Assert.Equal(0, Ui.RunAlone("MwSt2017.Tests.SettingsAndViewsTests.TrayMenuEndsTheProgram"))
    End Sub
End Class
