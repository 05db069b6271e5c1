Imports MwSt2017.My

' The registration wizard (from the activation link), its mail to the stand-in mail server, and the licence key panel.
Public Class RegistrationTests

    ' The key the registration puts into the key box; the licence check does not accept it.
    Const RegistrationKey = "ST38U-TZRGH-8D5F6-MWS18"

    ''' <summary>Goes on to page 2 and enters the personal data.</summary>
    Private Shared Sub EnterData(w As frmAnmeldung, mail As String)
        ' The wizard has to be on its first page here, since one Next reaches the personal data.
        ' Index 3 of ComboBoxEx1 is the salutation the summary later shows as Herr.
        w.Wizard1.ButtonNext.PerformClick()
        w.ComboBoxEx1.SelectedIndex = 3
        Ui.Type(w.TextBoxX2, "Max")
        Ui.Type(w.TextBoxX3, "Muster")
        Ui.Type(w.TextBoxX1, mail)
    End Sub

    Private Shared Function MailDir() As String
        ' MWST_MAIL_DIR wins when it is set; otherwise the folder lies under HOME, and
        ' Path.Combine throws if HOME is not set either.
        Return If(Environment.GetEnvironmentVariable("MWST_MAIL_DIR"), IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), ".mwst-stubs", "mail"))
    End Function

    <Fact>
    Sub RegistrationMailsTheDataAndFillsInTheKey()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   ' Counting the mail files first lets the test name the new one: with n files
                   ' already there, it reads file n+1 with the .eml extension.
                   Dim sent = IO.Directory.GetFiles(MailDir()).Length
                   Dim titles As New List(Of String), summary As String() = Nothing, shown As New List(Of String)
                   Ui.Answer("Registrierung abgeschlossen", DialogResult.OK, shown)
                   ' The steps are handed over before the click on LinkLabel2 that opens the
                   ' wizard. The titles, summary and messages they collect are checked only after
                   ' that click returns.
                   Ui.During(Of frmAnmeldung)(Sub(w)
                                Dim z = w.Wizard1
                                titles.Add(z.SelectedPage.PageTitle)
                                EnterData(w, "max@example.org")
                                titles.Add(z.SelectedPage.PageTitle)
                                ' Back from page 2, then Next twice, shows the page order: first
                                ' page, data page, first page again, then the newsletter page.
                                z.ButtonBack.PerformClick()
                                titles.Add(z.SelectedPage.PageTitle)
                                z.ButtonNext.PerformClick()
                                z.ButtonNext.PerformClick()
                                titles.Add(z.SelectedPage.PageTitle)
                                ' The name corrected on page 2 reaches the summary and the mail.
                                z.ButtonBack.PerformClick()
                                w.TextBoxX3.Text = "Mustermann"
                                z.ButtonNext.PerformClick()
                                ' CheckBoxX2 starts checked, and clicking CheckBoxX1 unchecks it;
                                ' the summary's last entry then reads JA.
                                Assert.True(w.CheckBoxX2.Checked)
                                Ui.Click(w.CheckBoxX1)
                                Assert.False(w.CheckBoxX2.Checked)
                                z.ButtonNext.PerformClick()
                                titles.Add(z.SelectedPage.PageTitle)
                                summary = {w.LabelItem1.Text, w.LabelItem3.Text, w.LabelItem4.Text, w.LabelItem5.Text, w.LabelItem7.Text}
                                z.ButtonFinish.PerformClick()
                                ' Finish is expected to hide the wizard once the mail is sent and
                                ' the confirmation is answered.
                                Assert.False(w.Visible)
                            End Sub)
                   Ui.Click(f.LinkLabel2)
                   Assert.Equal({"Aktivierung der Vollversion", "Ihre Daten", "Aktivierung der Vollversion", "Neuigkeiten per E-Mail", "Zusammenfassung der Registrierung"}, titles)
                   Assert.Equal({"Herr", "Max", "Mustermann", "max@example.org", "JA"}, summary)
                   Assert.Contains("Vielen Dank, wir haben Ihre Registrierung erhalten.", shown.Single())
                   Dim eml = IO.File.ReadAllText(IO.Path.Combine(MailDir(), sent + 1 & ".eml"))
                   ' The recipient header has to list the entered address followed by a second
                   ' one.
                   Assert.Contains("X-RcptTo: max@example.org, info@vendor.example", eml)
                   Assert.Contains("Subject: MwSt 2017 Anmeldung", eml)
                   ' Headers and body are split at the first blank line, a CRLF pair. The body is
                   ' then decoded from Base64 as UTF-8 before the greeting with the corrected
                   ' surname is looked for.
                   Dim body = Text.Encoding.UTF8.GetString(Convert.FromBase64String(eml.Split({vbCrLf & vbCrLf}, 2, StringSplitOptions.None)(1)))
                   Assert.Contains("Guten Tag Herr Mustermann,", body)
                   ' After the registration the key sits in the masked box, and the licence key
                   ' panel is open.
                   Assert.Equal(RegistrationKey, f.MaskedTextBox1.Text)
                   Assert.True(f.Panel1.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub AWrongMailAddressKeepsTheWizardOnPage2()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   ' The values are only collected inside the wizard and checked after the click
                   ' on the link has returned.
                   Dim err = "", stayed As Integer, moved As Integer, focused As Boolean
                   Ui.During(Of frmAnmeldung)(Sub(w)
                                EnterData(w, "max@example")
                                ' The error is already set while the address is typed, before Next
                                ' is pressed. An address ending in a bare domain without a dot is
                                ' rejected here.
                                err = w.ErrorProvider1.GetError(w.TextBoxX1)
                                w.Wizard1.ButtonNext.PerformClick()
                                ' Page index 1 is page 2, so Next did not move on, and the focus
                                ' is put in the mail box. Appending .org makes the address valid,
                                ' and the next Next reaches index 2.
                                stayed = w.Wizard1.SelectedPageIndex
                                focused = w.ActiveControl Is w.TextBoxX1
                                Ui.Type(w.TextBoxX1, ".org")
                                w.Wizard1.ButtonNext.PerformClick()
                                moved = w.Wizard1.SelectedPageIndex
                            End Sub)
                   Ui.Click(f.LinkLabel2)
                   Assert.Equal("Bitte geben Sie eine korrekte E-Mail Adresse ein.", err)
                   Assert.Equal(1, stayed)
                   Assert.True(focused)
                   Assert.Equal(2, moved)
               End Sub)
    End Sub

    <Fact>
    Sub AFailedSendShowsTheErrorAndKeepsTheWizard()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   Dim shown As New List(Of String), open As Boolean
                   ' The Finally makes the "start mail" call happen even if the click or an
                   ' assertion inside the wizard steps throws, so later tests find the earlier
                   ' state.
                   Ui.Services("stop mail")
                   Try
                       Ui.Answer("Fehler", DialogResult.OK, shown)
                       Ui.During(Of frmAnmeldung)(Sub(w)
                                    EnterData(w, "max@example.org")
                                    w.Wizard1.ButtonNext.PerformClick()
                                    w.Wizard1.ButtonNext.PerformClick()
                                    w.Wizard1.ButtonFinish.PerformClick()
                                    open = w.Visible
                                End Sub)
                       Ui.Click(f.LinkLabel2)
                   Finally
                       Ui.Services("start mail")
                   End Try
                   Assert.Contains("Es ist ein Fehler beim Versenden der Bewertung aufgetreten.", shown.Single())
                   Assert.True(open)
                   ' The masked box shows its dashes and prompt spaces even when empty, so
                   ' trimming them leaves an empty string only if no key was put in.
                   Assert.Equal("", f.MaskedTextBox1.Text.Trim("-"c, " "c))
               End Sub)
    End Sub

    <Fact>
    Sub TheKeyPanelRejectsTheRegistrationKey()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   ' Cancelling the wizard still leaves the key panel open.
                   Ui.During(Of frmAnmeldung)(Sub(w) w.Wizard1.ButtonCancel.PerformClick())
                   Ui.Click(f.LinkLabel2)
                   Assert.True(f.Panel1.Visible)
                   Dim shown As New List(Of String)
                   f.MaskedTextBox1.Text = RegistrationKey
                   ' Retry keeps the panel open and empties the key box. Cancel then closes the
                   ' panel; the program stays the free version, and the key is not stored as the
                   ' licence.
                   Ui.Answer("Fehler", DialogResult.Retry, shown)
                   f.ButtonX1.PerformClick()
                   Assert.Contains("Der von Ihnen eingegebene Lizenzschlüssel ist nicht korrekt.", shown.Single())
                   Assert.True(f.Panel1.Visible)
                   Assert.Equal("", f.MaskedTextBox1.Text.Trim("-"c, " "c))
                   f.MaskedTextBox1.Text = RegistrationKey
                   Ui.Answer("Fehler", DialogResult.Cancel)
                   f.ButtonX1.PerformClick()
                   Assert.False(f.Panel1.Visible)
                   Assert.True(f.LinkLabel2.Visible)
                   Assert.False(f.ButtonItem2.Enabled Or f.ButtonItem11.Enabled)
                   Assert.NotEqual(RegistrationKey, MySettings.Default.Lizenz)
               End Sub)
    End Sub
End Class
