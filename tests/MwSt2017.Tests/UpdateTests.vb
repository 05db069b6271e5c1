Imports System.IO
Imports MwSt2017.My
Imports Application = System.Windows.Forms.Application

' The update jobs against the update server stand-in: the check on demand and at start, and the download.
' The installed version is the running program's, here the test runner's: the update check compares
' with its assembly version, frmUpdate shows its Application.ProductVersion.
Public Class UpdateTests
    Implements IDisposable

    ''' <summary>
    ''' The served root holds the download itself as mwst2018.exe and, under update, the
    ''' mwst2018.ini whose text is the offered version. MWST_UPDATE_DIR overrides the default under
    ''' HOME.
    ''' </summary>
    Private Shared ReadOnly Served As String = If(Environment.GetEnvironmentVariable("MWST_UPDATE_DIR"), Path.Combine(Environment.GetEnvironmentVariable("HOME"), ".mwst-stubs", "update"))
    ''' <summary>
    ''' Holds the ini's text from before this test's first Offer, or Nothing if the test never
    ''' called Offer. xUnit makes a new instance for each test, so each test starts with Nothing.
    ''' </summary>
    Private offered As String

    ' The version the server offers; what it offered before comes back after the test.
    Private Sub Offer(version As String)
        Dim ini = Path.Combine(Served, "update", "mwst2018.ini")
        ' Only the first call reads the file. Later calls in the same test keep that first text,
        ' so Dispose restores what was served before the test and not an earlier offer.
        offered = If(offered, File.ReadAllText(ini))
        File.WriteAllText(ini, version)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after each test through xUnit's IDisposable support. A test that never called Offer
        ' leaves the file untouched.
        If offered IsNot Nothing Then File.WriteAllText(Path.Combine(Served, "update", "mwst2018.ini"), offered)
    End Sub

    Private Shared Function Alerts() As IEnumerable(Of String)
        ' The list is built here, so later asserts see the alerts that were open at this call and
        ' not a lazy view of OpenForms.
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.Name = "DesktopAlert").Select(Function(f) f.Text).ToList()
    End Function

    Private Shared ReadOnly Property IniGone As Boolean
        Get
            Return Not File.Exists(Application.CommonAppDataPath & "mwst2018.ini")
        End Get
    End Property

    ''' <summary>
    ''' Reads the test runner's assembly version. Offers built from it are newer or equal on
    ''' purpose, whatever the runner's version is.
    ''' </summary>
    Private Shared ReadOnly Installed As Version = MyProject.Application.Info.Version

    ''' <summary>Runs the steps with the update server stopped, and starts it again.</summary>
    Private Shared Sub ServerDown(steps As Action)
        ' Services throws if the script exits non-zero, so the steps never run against a server in
        ' an unknown state.
        Ui.Services("stop update")
        Try
            steps()
        Finally
            ' Restarting in Finally keeps a failed step from leaving the server down for the tests
            ' that follow.
            Ui.Services("start update")
        End Try
    End Sub

    <Fact>
    Sub CheckShowsANewerVersionOrNone()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   Dim shown As New List(Of String)
                   ' This one registration answers the dialog in the second part. The first part
                   ' must show no such dialog, which is why shown stays empty until then.
                   Ui.Answer("Prüfung abgeschlossen", DialogResult.OK, shown)
                   ' Each part counts as a number: a minor part of 19 is newer than one of 9. A file
                   ' that an interrupted check left behind is overwritten.
                   Dim newer = Installed.Major & "." & (Installed.Minor + 10)
                   ' For example, installed 1.9 gives the offer 1.19. Compared as text that would
                   ' be older; compared as numbers it is newer.
                   Offer(newer)
                   File.WriteAllText(Application.CommonAppDataPath & "mwst2018.ini", "")
                   f.ButtonItem14.PerformClick()
                   Assert.Empty(shown)
                   Assert.Contains("MwSt. 2018" & vbCrLf & "Es ist eine neue Version verfügbar. Bitte aktualisieren Sie die Software.", Alerts())
                   Dim u = Ui.OpenForm(Of frmUpdate)()
                   ' The label carries markup, so the version shows between tag brackets.
                   Assert.Contains(">" & newer & "<", u.ReflectionLabel1.Text)
                   Assert.Equal("Momentan installiert: " & Application.ProductVersion, u.LabelX2.Text)
                   Assert.True(IniGone)

                   ' The trailing line break must not stop the parse. An equal version counts as
                   ' no update.
                   Offer(Installed.ToString() & vbCrLf)
                   ' StartNew discards the update window from the first part, so the Null check
                   ' below sees only what this check opened.
                   f = Ui.StartNew()
                   f.ButtonItem14.PerformClick()
                   Assert.Contains("Kein Update verfügbar", shown.Single())
                   Assert.Null(Ui.OpenForm(Of frmUpdate)())
                   Assert.Empty(Alerts())
                   Assert.True(IniGone)

                   shown.Clear()
                   Ui.Answer("Fehler", DialogResult.OK, shown)
                   ServerDown(Sub() f.ButtonItem14.PerformClick())
                   Assert.Contains("Connection refused", shown.Single())
                   Assert.Null(Ui.OpenForm(Of frmUpdate)())
               End Sub)
    End Sub

    <Fact>
    Sub AutomaticCheckAtStartCanBeSwitched()
        Ui.Run(Sub()
                   Dim f = Ui.StartNew()
                   Assert.True(f.ButtonItem20.Checked)
                   f.ButtonItem20.PerformClick()
                   Assert.False(f.ButtonItem20.Checked)
                   Offer("9.9")
                   f = Ui.Start()
                   Assert.False(f.ButtonItem20.Checked)
                   Assert.Null(Ui.OpenForm(Of frmUpdate)())

                   f.ButtonItem20.PerformClick()
                   f = Ui.Start()
                   Assert.True(f.ButtonItem20.Checked)
                   Assert.Contains(">9.9<", Ui.OpenForm(Of frmUpdate)().ReflectionLabel1.Text)
                   Assert.NotEmpty(Alerts())
                   Assert.True(IniGone)

                   Offer(Installed.ToString())
                   Ui.Start()
                   Assert.Null(Ui.OpenForm(Of frmUpdate)())
                   Assert.Empty(Alerts())

                   ' With the server down the start goes on without an update window.
                   ServerDown(Sub() f = Ui.Start())
                   Assert.True(f.Visible)
                   Assert.Null(Ui.OpenForm(Of frmUpdate)())
               End Sub)
    End Sub

    <Fact>
    Sub DownloadToAChosenFolderKeepsTheChoices()
        Ui.Run(Sub()
                   ' The folder is made up front, because the folder dialog can only select a
                   ' folder that exists.
                   Dim folder = Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Downloads")).FullName
                   Dim f = Ui.StartNew()
                   Offer("9.9")
                   f.ButtonItem14.PerformClick()
                   Dim progress As New List(Of String), shown As New List(Of String), kept As Boolean
                   ' Registered before ButtonX1 opens the downloader. The timer ticks inside the
                   ' downloader's modal loop, and every step below runs there.
                   Ui.OnShow("Update Downloader", Sub(w)
                                                   Dim d = DirectCast(w, frmDownloader)
                                                   ' A cancelled folder dialog keeps the target.
                                                   Dim before = d.txtLocalFile.Text
                                                   Ui.OnShow("Browse For Folder", Sub(b) b.Controls.OfType(Of Button).Single(Function(x) x.Text = "Cancel").PerformClick())
                                                   d.Button3.PerformClick()
                                                   kept = d.txtLocalFile.Text = before
                                                   ' SelectedPath is preset because the folder dialog
                                                   ' is answered by its OK button, not by browsing.
                                                   d.FolderBrowserDialog1.SelectedPath = folder
                                                   Ui.OnShow("Browse For Folder", Sub(b) b.Controls.OfType(Of Button).Single(Function(x) x.Text = "OK").PerformClick())
                                                   d.Button3.PerformClick()
                                                   Ui.Click(d.CheckPfad)
                                                   Ui.Click(d.CheckClose)
                                                   ' Each label change records the bar's value beside
                                                   ' its text. A progress event of the download yields
                                                   ' one entry.
                                                   AddHandler d.lblProgress.TextChanged, Sub() progress.Add(d.ProgressBar1.Value & ": " & d.lblProgress.Text)
                                                   Ui.Answer("Download abgeschlossen", DialogResult.OK, shown)
                                                   d.Button1.PerformClick()
                                               End Sub)
                   Ui.OpenForm(Of frmUpdate)().ButtonX1.PerformClick()
                   Assert.True(kept)
                   Dim target = Path.Combine(folder, "mwst2018.exe")
                   Assert.Equal(File.ReadAllBytes(Path.Combine(Served, "mwst2018.exe")), File.ReadAllBytes(target))
                   Assert.Contains("Der Download wurde erfolgreich abgeschlossen.", shown.Single())
                   ' CLng rounds half to even. For example, 1536 bytes gives 1.5, which becomes 2,
                   ' so the last entry reads "100: 2 KB von 2 KB".
                   Dim kb = CLng(New FileInfo(target).Length / 1024)
                   Assert.Equal("100: " & kb & " KB von " & kb & " KB", progress.Last())
                   ' More than two entries means progress was reported during the transfer, not
                   ' only at its ends.
                   Assert.True(progress.Count > 2)

                   ' A closed dialog is no open form, so the restart drops its default instance here.
                   Ui.Start()
                   Dim again As String = Nothing
                   Ui.OnShow("Update Downloader", Sub(w)
                                                   Dim d = DirectCast(w, frmDownloader)
                                                   ' Joins the three remembered choices so a single
                                                   ' assert can compare them.
                                                   again = d.txtLocalFile.Text & "|" & d.CheckPfad.Checked & "|" & d.CheckClose.Checked
                                                   d.Button4.PerformClick()
                                               End Sub)
                   Ui.OpenForm(Of frmUpdate)().ButtonX1.PerformClick()
                   ' The program joins folder and file name with a backslash, so the expected path
                   ' does too, whatever the platform.
                   Assert.Equal(folder & "\mwst2018.exe|True|True", again)
               End Sub)
    End Sub

    ' The default target is the user's Desktop folder, which the start makes as every Windows user has it.
    <Fact>
    Sub FailedDownloadCanBeTriedAgain()
        Ui.Run(Sub()
                   Dim desktop = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
                   Dim f = Ui.StartNew()
                   Offer("9.9")
                   f.ButtonItem14.PerformClick()
                   Dim target As String = Nothing, installable, enabled As Boolean, shown As String = Nothing
                   ' Two downloads run in one dialog. The first succeeds; the second is started
                   ' with the server stopped, so it fails.
                   Ui.OnShow("Update Downloader", Sub(w)
                                                   Dim d = DirectCast(w, frmDownloader)
                                                   target = d.txtLocalFile.Text
                                                   Ui.OnShow("Download abgeschlossen", Sub(m)
                                                                                          m.Close()
                                                                                          ' Waiting for the next tick lets the code that
                                                                                          ' showed the message go on before the state is read.
                                                                                          ' The downloader keeps its caption, so this finds it
                                                                                          ' again.
                                                                                          Ui.OnShow(d.Text, Sub()
                                                                                                             ' Button2 must be enabled only once a finished file
                                                                                                             ' is on the Desktop.
                                                                                                             installable = d.Button2.Enabled AndAlso File.Exists(Path.Combine(desktop, "mwst2018.exe"))
                                                                                                             Ui.Services("stop update")
                                                                                                             d.Button1.PerformClick()
                                                                                                         End Sub)
                                                                                      End Sub)
                                                   Ui.OnShow("Fehler", Sub(m)
                                                                        shown = Ui.Shown(m)
                                                                        m.Close()
                                                                        Ui.OnShow(d.Text, Sub()
                                                                                           ' After the failure, Button1 must allow a retry
                                                                                           ' while Button2 stays off, since no new file came.
                                                                                           enabled = d.Button1.Enabled AndAlso Not d.Button2.Enabled
                                                                                           d.Button4.PerformClick()
                                                                                       End Sub)
                                                                    End Sub)
                                                   d.Button1.PerformClick()
                                               End Sub)
                   Try
                       Ui.OpenForm(Of frmUpdate)().ButtonX1.PerformClick()
                   Finally
                       Ui.Services("start update")
                   End Try
                   ' The default target is the Desktop joined with a backslash.
                   Assert.Equal(desktop & "\mwst2018.exe", target)
                   Assert.True(installable)
                   Assert.Contains("Connection refused", shown)
                   Assert.True(enabled)
               End Sub)
    End Sub
End Class
