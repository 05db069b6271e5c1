Imports Microsoft.VisualBasic.FileIO
Imports DevComponents.DotNetBar.Controls

Module Module1
    Public strAllItems As String = ""

    Public Sub Satz_einlesen()
        Dim M() As String
        Dim e As String


        Form1.mwstsatz.Items.Clear()

        ' An empty list, saved after every rate was deleted, has no rate to read.
        If My.Settings.MwSt_Saetze = "" Then Exit Sub

        M = My.Settings.MwSt_Saetze.Substring(1).Split(New Char() {"|"c})

        For Each e In M
            Form1.mwstsatz.Items.Add(e)
        Next e

    End Sub
    Public Sub Satz_einlesen_kleines_Fenster()
        Dim M() As String
        Dim e As String


        frmKleines.mwstsatz.Items.Clear()

        ' An empty list, saved after every rate was deleted, has no rate to read.
        If My.Settings.MwSt_Saetze = "" Then Exit Sub

        M = My.Settings.MwSt_Saetze.Substring(1).Split(New Char() {"|"c})

        For Each e In M
            frmKleines.mwstsatz.Items.Add(e)
        Next e

    End Sub

    Public Sub Updatepruefung()


        If My.Computer.Network.IsAvailable = True Then

            Dim Version_neu_Text As String
            Dim Version_neu As Version
            ' A file left by an interrupted earlier check is overwritten. The versions are compared
            ' part by part as numbers, so 1.10 is newer than 1.9.
            Try
                My.Computer.Network.DownloadFile("http://www.updates.example/update/mwst2018.ini", Application.CommonAppDataPath & "mwst2018.ini", "", "", False, 100000, True)
                Version_neu_Text = My.Computer.FileSystem.ReadAllText(Application.CommonAppDataPath & "mwst2018.ini").Trim()
                Version_neu = New Version(Version_neu_Text)
            Catch ex As Exception
                ' At start a failed check shows nothing, as without a network.
                Exit Sub
            End Try

            If Version_neu > My.Application.Info.Version Then
                DesktopAlert.AlertPosition = eAlertPosition.BottomRight
                DesktopAlert.AlertColor = eDesktopAlertColor.Red
                DesktopAlert.AutoCloseTimeOut = 10
                DesktopAlert.TextMarkupEnabled = True
                DesktopAlert.Show("<b>MwSt. 2018</b><br />Es ist eine neue Version verfügbar. Bitte aktualisieren Sie die Software.", My.Resources.update)

                frmUpdate.ReflectionLabel1.Text = "<b><font size=""+20""><font color=""#B02B2C"">" & Version_neu_Text & "</font></font></b>"
                frmUpdate.Show(Form1)

                '=============================
                ' Datei wieder löschen
                '============================= 
                Kill(Application.CommonAppDataPath & "mwst2018.ini")
            Else
                '=============================
                ' Datei wieder löschen
                '=============================
                Kill(Application.CommonAppDataPath & "mwst2018.ini")
            End If
        End If
    End Sub

    Public Sub Updatepruefung2()


        If My.Computer.Network.IsAvailable = True Then

            Dim Version_neu_Text As String
            Dim Version_neu As Version
            ' A file left by an interrupted earlier check is overwritten. The versions are compared
            ' part by part as numbers, so 1.10 is newer than 1.9.
            Try
                My.Computer.Network.DownloadFile("http://www.updates.example/update/mwst2018.ini", Application.CommonAppDataPath & "mwst2018.ini", "", "", False, 100000, True)
                Version_neu_Text = My.Computer.FileSystem.ReadAllText(Application.CommonAppDataPath & "mwst2018.ini").Trim()
                Version_neu = New Version(Version_neu_Text)
            Catch ex As Exception
                DevComponents.DotNetBar.MessageBoxEx.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            If Version_neu > My.Application.Info.Version Then
                DesktopAlert.AlertPosition = eAlertPosition.BottomRight
                DesktopAlert.AlertColor = eDesktopAlertColor.Red
                DesktopAlert.AutoCloseTimeOut = 10
                DesktopAlert.TextMarkupEnabled = True
                DesktopAlert.Show("<b>MwSt. 2018</b><br />Es ist eine neue Version verfügbar. Bitte aktualisieren Sie die Software.", My.Resources.update)

                frmUpdate.ReflectionLabel1.Text = "<b><font size=""+20""><font color=""#B02B2C"">" & Version_neu_Text & "</font></font></b>"
                frmUpdate.Show(Form1)

                '=============================
                ' Datei wieder löschen
                '============================= 
                Kill(Application.CommonAppDataPath & "mwst2018.ini")
            Else
                '=============================
                ' Datei wieder löschen
                '=============================
                Kill(Application.CommonAppDataPath & "mwst2018.ini")


                DevComponents.DotNetBar.MessageBoxEx.Show("Kein Update verfügbar", "Prüfung abgeschlossen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub


End Module
