Imports MwSt2017.My
Imports Application = System.Windows.Forms.Application

' The main window's jobs: start, the two calculations, clearing, copying, about, help, calculator, exit.
Public Class MainWindowTests

    <Fact>
    Sub StartShowsTheRatesAndTheFreeVersion()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   ' A first start is expected to offer exactly the two rates 19 and 7, with 19
                   ' chosen. It should also show the activation link, keep ButtonItem2 and
                   ' ButtonItem11 disabled, open frmInfo beside the main window and put the mark
                   ' "1" on ButtonItem15.
                   Assert.Equal({"19", "7"}, f.mwstsatz.Items.Cast(Of Object).Select(Function(i) i.ToString()))
                   Assert.Equal("19", f.mwstsatz.Text)
                   Assert.True(f.LinkLabel2.Visible)
                   Assert.False(f.ButtonItem2.Enabled)
                   Assert.False(f.ButtonItem11.Enabled)
                   Assert.NotNull(Ui.OpenForm(Of frmInfo)())
                   Assert.Equal("1", f.ButtonItem15.NotificationMarkText)
               End Sub)
    End Sub

    <Fact>
    Sub StartAppliesTheSavedChoices()
        Ui.Run(Sub()
                   Ui.StartNew()
                   ' The saved values are written after one start and only take effect on the
                   ' next, so the window checked below is the one from the second call. ZahlNetto
                   ' holds a colour as its ARGB integer in text, and Gruppe1Farbe 2 is expected to
                   ' give the net panel the Orange colour table.
                   With MySettings.Default
                       .MwSt_Saetze = "|19|7|16"
                       .MwStProzent = "7"
                       .VorderCheck = True
                       .ZahlNetto = Color.Red.ToArgb().ToString()
                       .Gruppe1Farbe = 2
                       .Startfeld_Netto = True
                       .Save()
                   End With
                   Dim f = Ui.Start()
                   Assert.Equal(3, f.mwstsatz.Items.Count)
                   Assert.Equal("7", f.mwstsatz.Text)
                   Assert.True(f.TopMost)
                   Assert.True(f.SwitchButton1.Value)
                   Assert.Equal(Color.Red.ToArgb(), f.netto.ForeColor.ToArgb())
                   Assert.Equal(DevComponents.DotNetBar.Controls.ePanelColorTable.Orange, f.gp_Netto.ColorTable)
                   ' Startfeld_Netto decides that the net field has the focus right after the
                   ' start.
                   Assert.Same(f.netto, f.ActiveControl)
               End Sub)
    End Sub

    <Fact>
    Sub NetToGross()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   ' The stray x never reaches the field. At 19 % the tax on 10,05 is 1,9095,
                   ' shown as 1,91, and the gross 11,9595 is shown as 11,96.
                   Ui.Type(f.netto, "10,05x" & vbCr)
                   Assert.Equal("10,05", f.netto.Text)
                   Assert.Equal("1,91", f.mwstanteil.Text)
                   Assert.Equal("11,96", f.brutto.Text)
                   ' Ctrl+V puts the clipboard's text in place of the field's; Enter in an empty field
                   ' shows a toast.
                   Clipboard.SetText("250")
                   ' ChrW(22) is the Ctrl+V character. 250 gives 250 × 0,19 = 47,50 tax and 297,50
                   ' gross.
                   Ui.Type(f.netto, ChrW(22) & vbCr)
                   Assert.Equal({"250", "47,50", "297,50"}, {f.netto.Text, f.mwstanteil.Text, f.brutto.Text})
                   f.netto.Clear()
                   Ui.Type(f.netto, vbCr)
                   Assert.Contains("Keine Wert vorhanden oder unvollständig", Ui.Shown(f))
               End Sub)
    End Sub

    <Fact>
    Sub GrossToNetAtTheChosenRate()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   ' Gross to net divides by one plus the rate: 10 / 1,19 = 8,4034 shows 8,40 and
                   ' leaves 1,60 tax. Index 1 is the 7 % rate, where 10 / 1,07 = 9,3458 gives 9,35
                   ' and 0,65.
                   Ui.Type(f.brutto, "10" & vbCr)
                   Assert.Equal("8,40", f.netto.Text)
                   Assert.Equal("1,60", f.mwstanteil.Text)
                   f.mwstsatz.SelectedIndex = 1
                   Ui.Type(f.brutto, vbCr)
                   Assert.Equal("9,35", f.netto.Text)
                   Assert.Equal("0,65", f.mwstanteil.Text)
                   ' Pasted text that is no amount: Enter shows a toast.
                   Clipboard.SetText("10 EUR")
                   Ui.Type(f.brutto, ChrW(22))
                   ' Unlike typed input, whose letters are dropped, pasted text is kept as it is,
                   ' so the check on Enter must reject it.
                   Assert.Equal("10 EUR", f.brutto.Text)
                   Ui.Type(f.brutto, vbCr)
                   Assert.Contains("Keine Wert vorhanden oder unvollständig", Ui.Shown(f))
               End Sub)
    End Sub

    <Fact>
    Sub ClearByButtonShortcutAndKey()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   ' Each of the three ways of clearing starts from the same filled fields, and
                   ' the joined text is empty only if all three fields are.
                   Dim fill = Sub() Ui.Type(f.netto, "100" & vbCr)
                   fill()
                   f.ButtonItem1.PerformClick()
                   Assert.Equal("", f.netto.Text & f.mwstanteil.Text & f.brutto.Text)
                   fill()
                   Ui.Press(f, Keys.Control Or Keys.N)
                   Assert.Equal("", f.netto.Text & f.mwstanteil.Text & f.brutto.Text)
                   fill()
                   Ui.Type(f.brutto, "n")
                   Assert.Equal("", f.netto.Text & f.mwstanteil.Text & f.brutto.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CopyValuesAndCalculation()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   ' Copying the net value before any calculation is expected to give only the
                   ' toast that there is no net value.
                   f.ButtonItem7.PerformClick()
                   Assert.Contains("Kein Netto-Wert vorhanden.", Ui.Shown(f))
                   Ui.Type(f.netto, "100" & vbCr)
                   Ui.Type(f.netto, ChrW(3))
                   ' The net value is copied as typed, while tax and gross are copied in
                   ' two-decimal form. ButtonItem10 copies all three, each labelled with Netto,
                   ' the rate in percent or Brutto, and each line ends in CRLF.
                   Assert.Equal("100", Clipboard.GetText())
                   Assert.Contains("Netto-Wert in Zwischenablage eingefügt.", Ui.Shown(f))
                   f.ButtonItem8.PerformClick()
                   Assert.Equal("19,00", Clipboard.GetText())
                   Ui.Type(f.brutto, ChrW(3))
                   Assert.Equal("119,00", Clipboard.GetText())
                   f.ButtonItem10.PerformClick()
                   Assert.Equal("100 (Netto)" & vbCrLf & "19,00 (19 %)" & vbCrLf & "119,00 (Brutto)" & vbCrLf, Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Sub AboutAndHelp()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   Dim shown As New List(Of String)
                   ' Product name and version are the running program's: here the test runner's.
                   Ui.Answer("Info über " & Application.ProductName, DialogResult.OK, shown)
                   f.ButtonItem12.PerformClick()
                   ' Single also fails if the dialog was shown more than once.
                   Assert.Contains("Version " & Application.ProductVersion, shown.Single())
                   f.ButtonItem13.PerformClick()
                   Assert.True(Ui.OpenForm(Of frmHilfe)().Visible)
               End Sub)
    End Sub

    <Fact>
    Sub BuiltInAndSystemCalculator()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   Ui.Click(f.PictureBox2)
                   Dim r = Ui.OpenForm(Of frmRechner)()
                   ' The built-in calculator reads a decimal comma: 12,5 × 4 + 3 = 53.
                   Ui.Type(r.txtEingabe, "12,5*4+3" & vbCr)
                   Assert.Contains("53", Ui.Shown(r))
                   ' With SetWinRechner on, PictureBox3 starts a separate calculator process. The
                   ' second of pumping gives it time to appear before the process list is
                   ' searched, and every match is killed so none outlives the test.
                   MySettings.Default.SetWinRechner = True
                   Ui.Click(f.PictureBox3)
                   Ui.Pump(1000)
                   Dim calc = Process.GetProcesses().Where(Function(p) p.ProcessName.EndsWith("xcalc")).ToArray()
                   Assert.NotEmpty(calc)
                   Array.ForEach(calc, Sub(p) p.Kill())
               End Sub)
    End Sub

    <Fact>
    Sub SettingsAreTakenOverOnceAfterAnUpdate()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   ' The first start after StartNew is expected to take the settings over and set
                   ' Upgraded, while a second start on the same settings must not repeat the
                   ' message.
                   Assert.True(MySettings.Default.Upgraded)
                   Assert.Contains("Die Einstellungen wurden nach dem Update übernommen.", Ui.Shown(f))
                   f = Ui.Start()
                   Assert.DoesNotContain("Die Einstellungen wurden nach dem Update übernommen.", Ui.Shown(f))
               End Sub)
    End Sub

    ' The exit item after a desktop alert has closed by itself: the program's process then ends by
    ' itself, as the test's own process here (its test passed), with the tray icon docked.
    <Fact>
    Sub ExitEndsTheProgram()
        ' The first branch runs when Ui.Alone is true and returns at once. The other branch
        ' expects exit code 0 from Ui.RunAlone, given this test's full name, which must match
        ' namespace, class and method exactly.
        If Ui.Alone Then
            Ui.Run(Sub()
                       Dim f = Ui.StartNew()
                       f.WindowState = FormWindowState.Minimized
                       f.MwSt2014ÖffnenToolStripMenuItem.PerformClick()
                       ' The exit item is clicked only once no form named DesktopAlert is open any
                       ' more.
                       Do While Application.OpenForms.Cast(Of Form).Any(Function(a) a.Name = "DesktopAlert")
                           Ui.Pump(100)
                       Loop
                       f.ButtonItem18.PerformClick()
                       Ui.Pump(200)
                       Assert.Empty(Application.OpenForms)
                   End Sub)
            Return
        End If
        Assert.Equal(0, Ui.RunAlone("MwSt2017.Tests.MainWindowTests.ExitEndsTheProgram"))
    End Sub
End Class
