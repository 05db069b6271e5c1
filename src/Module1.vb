Imports Microsoft.VisualBasic.FileIO
Imports DevComponents.DotNetBar.Controls

Module Module1
    Public strAllItems As String = ""

    Public Sub Satz_einlesen()
        Dim M() As String
        Dim e As String


        Form1.x.Items.Clear()

        M = My.Settings.MwSt_Saetze.Substring(1).Split(New Char() {"|"c})

        For Each e In M
            Form1.x.Items.Add(e)
        Next e

    End Sub
    Public Sub Satz_einlesen_kleines_Fenster()
        Dim M() As String
        Dim e As String


        frmKleines.x.Items.Clear()

        M = My.Settings.MwSt_Saetze.Substring(1).Split(New Char() {"|"c})

        For Each e In M
            frmKleines.x.Items.Add(e)
        Next e

    End Sub

    Public Sub Updatepruefung()


        If My.Computer.Network.IsAvailable = True Then

            My.Computer.Network.DownloadFile("http://www.updates.example/update/mwst2018.ini", Application.CommonAppDataPath & "mwst2018.ini")
            Dim V_datum_altes_bausparprogramm As String = My.Computer.FileSystem.ReadAllText(Application.CommonAppDataPath & "mwst2018.ini")

            If V_datum_altes_bausparprogramm > Application.ProductVersion Then
                DesktopAlert.AlertPosition = eAlertPosition.BottomRight
                DesktopAlert.AlertColor = eDesktopAlertColor.Red
                DesktopAlert.AutoCloseTimeOut = 10
                DesktopAlert.TextMarkupEnabled = True
                DesktopAlert.Show("<b>MwSt. 2018</b><br />Es ist eine neue Version verfügbar. Bitte aktualisieren Sie die Software.", My.Resources.update)

                frmUpdate.ReflectionLabel1.Text = "<b><font size=""+20""><font color=""#B02B2C"">" & V_datum_altes_bausparprogramm & "</font></font></b>"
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

            My.Computer.Network.DownloadFile("http://www.updates.example/update/mwst2018.ini", Application.CommonAppDataPath & "mwst2018.ini")
            Dim V_datum_altes_bausparprogramm As String = My.Computer.FileSystem.ReadAllText(Application.CommonAppDataPath & "mwst2018.ini")

            If V_datum_altes_bausparprogramm > Application.ProductVersion Then
                DesktopAlert.AlertPosition = eAlertPosition.BottomRight
                DesktopAlert.AlertColor = eDesktopAlertColor.Red
                DesktopAlert.AutoCloseTimeOut = 10
                DesktopAlert.TextMarkupEnabled = True
                DesktopAlert.Show("<b>MwSt. 2018</b><br />Es ist eine neue Version verfügbar. Bitte aktualisieren Sie die Software.", My.Resources.update)

                frmUpdate.ReflectionLabel1.Text = "<b><font size=""+20""><font color=""#B02B2C"">" & V_datum_altes_bausparprogramm & "</font></font></b>"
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
