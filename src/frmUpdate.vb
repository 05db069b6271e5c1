Imports DevComponents.DotNetBar.Controls

''' <summary>
''' Update dialog: loading applies the saved style, shows the installed version and pulses the
''' download button, which passes a fixed address to frmDownloader and opens it modally; the other
''' button closes.
''' </summary>
Public Class frmUpdate

    Private Sub frmUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        StyleManager1.ManagerStyle = My.Settings.FormStyle
        LabelX2.Text = "Momentan installiert: " & Application.ProductVersion
        DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False 'Für MsgBoxEx Style Office 2007
        ButtonX1.Pulse()
    End Sub

    Private Sub ButtonX2_Click_1(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click

        Try
            frmDownloader.DownloadURL = "http://www.updates.example/mwst2018.exe"
            frmDownloader.ShowDialog(Me)

        Catch ex As Exception
            ' Failures while opening the downloader are shown via the legacy Err object rather
            ' than propagated.
            MsgBox("Fehler-Nr.: " + vbCr & Err.Number & vbCr & vbCr & "Fehlerbeschreibung:" & vbCr & Err.Description, vbCritical, "Fehler")
        End Try


    End Sub
End Class
