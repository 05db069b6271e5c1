Imports System.IO.Path
Imports System.Net
Public Class frmDownloader

    ''' <summary>
    ''' WithEvents binds the completed and progress handlers below to whatever WebClient is
    ''' currently assigned here.
    ''' </summary>
    Private WithEvents httpClient As WebClient

    Public DownloadURL As String = "http://www.downloads.example/mwst2017.exe"

    Public DownloadDateiZeichen As Integer

    ''' <summary>
    ''' Saves both checkbox states and the current target path so that Load can restore them when
    ''' the form opens again.
    ''' </summary>
    Private Sub frmDownloader_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        My.Settings.LocalPfad_Check = CheckPfad.Checked
        My.Settings.FormCloseCheck = CheckClose.Checked
        My.Settings.LocalPfad_Pfad = txtLocalFile.Text
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' CheckPfad must be restored before the path is chosen. Checked means the saved path is used;
    ''' unchecked means a Desktop path is built from the URL's file name. Button2 stays disabled
    ''' until a download completes.
    ''' </summary>
    Private Sub frmDownloader_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtLocalFile.Clear()
        CheckClose.Checked = My.Settings.FormCloseCheck
        CheckPfad.Checked = My.Settings.LocalPfad_Check

        If CheckPfad.Checked = True Then
            txtLocalFile.Text = My.Settings.LocalPfad_Pfad
        End If

        If CheckPfad.Checked = False Then
            txtLocalFile.Text = Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop) & "\" & DownloadURL.Substring(DownloadURL.LastIndexOf("/") + 1)
        End If

        Button2.Enabled = False

        lblDownloadURL.Text = DownloadURL
        ' Label and field end up with the same address, so clicking the label and downloading use
        ' one URL. The file name has already been taken from the URL above.
        If lblDownloadURL.Text.StartsWith("http://") = True Then
            DownloadURL = lblDownloadURL.Text
        Else
            lblDownloadURL.Text = "http://" & lblDownloadURL.Text
            DownloadURL = lblDownloadURL.Text
        End If
    End Sub

    Private Sub txtLocalFile_TextChanged(sender As Object, e As EventArgs) Handles txtLocalFile.TextChanged

        ' Downloading is only possible while a target path is entered.
        Button1.Enabled = txtLocalFile.TextLength > 0

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Try
            FolderBrowserDialog1.Description = "Bitte wählen Sie hier den Pfad aus, wohin die Datei geladen werden soll."
            ' Cancelling the dialog leaves the current path unchanged.
            If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

            ' Only the folder changes; the file name still comes from the URL.
            txtLocalFile.Text = FolderBrowserDialog1.SelectedPath & "\" & DownloadURL.Substring(DownloadURL.LastIndexOf("/") + 1)
            My.Settings.LocalPfad_Check = CBool(FolderBrowserDialog1.SelectedPath)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Each download disposes the previous WebClient and uses a new one. Button1 stays disabled
    ''' until the completed handler re-enables it, so downloads cannot overlap.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' "Download"
        lblProgress.Text = "0 KB"
        ProgressBar1.Value = 0
        ProgressBar1.Maximum = 100

        Button2.Enabled = False
        If httpClient IsNot Nothing Then httpClient.Dispose()
        httpClient = New WebClient
        Button1.Enabled = False

        Try
            ' DownloadFileAsync returns at once. Only immediate failures, such as an invalid URI,
            ' reach the Catch; network errors arrive in DownloadFileCompleted.
            httpClient.DownloadFileAsync(New Uri(DownloadURL), txtLocalFile.Text)
            lblProgress.Visible = True
            ProgressBar1.Visible = True
        Catch ex As System.Exception
            DevComponents.DotNetBar.MessageBoxEx.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Button1.Enabled = True

        End Try

    End Sub

    Private Sub httpClient_DownloadFileCompleted(ByVal sender As Object, ByVal e As ComponentModel.AsyncCompletedEventArgs) Handles httpClient.DownloadFileCompleted
        ' On error only Button1 is re-enabled. Button2 stays disabled because no finished file
        ' exists.
        If e.Error IsNot Nothing Then
            ProgressBar1.Visible = False
            lblProgress.Visible = False
            Button1.Enabled = True
            DevComponents.DotNetBar.MessageBoxEx.Show(e.Error.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        DevComponents.DotNetBar.MessageBoxEx.Show("Der Download wurde erfolgreich abgeschlossen.", "Download abgeschlossen", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ProgressBar1.Visible = False
        lblProgress.Visible = False

        Button1.Enabled = True
        Button2.Enabled = True

        ' Auto-close saves the checkbox settings here. FormClosed then saves them again, together
        ' with the path.
        If CheckClose.Checked = True Then
            My.Settings.LocalPfad_Check = CheckPfad.Checked
            My.Settings.FormCloseCheck = CheckClose.Checked
            My.Settings.Save()
            Me.Close()
        End If
    End Sub
    Private Sub httpClient_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles httpClient.DownloadProgressChanged

        ProgressBar1.Value = e.ProgressPercentage
        ' Bytes are divided by 1024 and rounded by CLng, so 1536 bytes shows as 2 KB.
        ' TotalBytesToReceive is -1 when the length is unknown, which is why both values are
        ' raised to at least 1.
        Dim total As Int64 = CLng(e.TotalBytesToReceive / 1024)
        Dim received As Int64 = CLng(e.BytesReceived / 1024)
        If total < 1 Then
            total = 1
        End If

        If received < 1 Then
            received = 1
        End If

        lblProgress.Text = received.ToString() & " KB von " & total.ToString() & " KB"

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        My.Settings.LocalPfad_Check = CheckPfad.Checked
        My.Settings.FormCloseCheck = CheckClose.Checked
        My.Settings.Save()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens the downloaded file with its associated program, then exits the whole application. If
    ''' starting fails, the message is shown and the application stays open.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try

            Process.Start(txtLocalFile.Text)
            Application.Exit()

        Catch ex As System.Exception

            DevComponents.DotNetBar.MessageBoxEx.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    Private Sub lblDownloadURL_Click(sender As Object, e As EventArgs) Handles lblDownloadURL.Click

        Try
            ' Passes the URL to the system shell, which opens it with the default handler.
            Process.Start(lblDownloadURL.Text)
        Catch ex As System.Exception

            DevComponents.DotNetBar.MessageBoxEx.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
