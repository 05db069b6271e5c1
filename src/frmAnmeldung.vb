Imports System.ComponentModel
Imports System.Net.Mail
Imports System.Net
Imports DevComponents.DotNetBar

Public Class frmAnmeldung
    ''' <summary>
    ''' Holds "JA" or "NEIN" as set on the Next click of WizardPage3, and feeds the summary label
    ''' LabelItem7.
    ''' </summary>
    Dim Newsl As String

    Private Sub frmAnmeldung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Wizard1.ButtonStyle = DevComponents.DotNetBar.eWizardStyle.Office2007
        ' The body starts as the raw template with its placeholders; they are only filled in when
        ' Next is clicked on WizardPage2.
        RichTextBoxEx1.Text = My.Resources.EMAIL_HTML
    End Sub

    ''' <summary>
    ''' Everything runs in one Try, so an invalid recipient or a failed Send shows the error box and
    ''' leaves the wizard open. The newsletter request, the thank-you message and the closing happen
    ''' only after Send returns.
    ''' </summary>
    Private Sub WizardPage4_FinishButtonClick(sender As Object, e As CancelEventArgs) Handles WizardPage4.FinishButtonClick
        Try
            Dim m_message As New MailMessage

            m_message.From = New MailAddress("info@vendor.example")
            ' An empty or malformed address in TextBoxX1 throws here and goes straight to the
            ' Catch.
            m_message.To.Add(TextBoxX1.Text)
            m_message.Bcc.Add("info@vendor.example")
            m_message.Subject = "MwSt 2017 Anmeldung"
            m_message.IsBodyHtml = True
            m_message.Body = RichTextBoxEx1.Text

            Dim SmtpMail As New SmtpClient("mail.vendor.example")
            SmtpMail.Port = 25
            SmtpMail.EnableSsl = True
            SmtpMail.Credentials = New System.Net.NetworkCredential("host@vendor.example", "<SMTP_PASSWORD>")
            SmtpMail.Send(m_message)
            If CheckBoxX1.Checked = True Then
                Newsletter()
            End If

            MessageBoxEx.Show("Vielen Dank, wir haben Ihre Registrierung erhalten.", "Registrierung abgeschlossen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Form1.MaskedTextBox1.Text = "ST38U-TZRGH-8D5F6-MWS18"

            Me.Close()
        Catch ex As Exception
            MessageBoxEx.Show("Es ist ein Fehler beim Versenden der Bewertung aufgetreten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub WizardPage2_NextButtonClick(sender As Object, e As CancelEventArgs) Handles WizardPage2.NextButtonClick
        ' Each pass starts again from the resource, so going back and re-entering values
        ' re-substitutes cleanly. It also discards any edits made in RichTextBoxEx1 before this
        ' step.
        RichTextBoxEx1.Text = Replace(My.Resources.EMAIL_HTML, "#ANREDE#", ComboBoxEx1.Text)
        RichTextBoxEx1.Text = Replace(RichTextBoxEx1.Text, "#NAME#", TextBoxX3.Text)
    End Sub

    Private Sub WizardPage3_NextButtonClick(sender As Object, e As CancelEventArgs) Handles WizardPage3.NextButtonClick
        If CheckBoxX1.Checked = True Then
            Newsl = "JA"
            Newsletter()
        Else
            Newsl = "NEIN"
        End If

        ' Copies the entered values to the summary labels for review before finishing.
        LabelItem1.Text = ComboBoxEx1.Text
        LabelItem3.Text = TextBoxX2.Text
        LabelItem4.Text = TextBoxX3.Text
        LabelItem5.Text = TextBoxX1.Text
        LabelItem7.Text = Newsl
    End Sub

    Sub Newsletter()
        Me.WebBrowser1.Navigate("http://www.vendor.example/newsletter2015/nl.php?MailingListId=2&FormId=1&FormEncoding=HTML&Action=subscribe&u_EMail=" & Uri.EscapeDataString(TextBoxX1.Text))
    End Sub

    Private Sub RichTextBoxEx1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBoxEx1.TextChanged

    End Sub
End Class
