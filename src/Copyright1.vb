''' <summary>
''' Fills the window title and three labels from the application's product name, version and company
''' name when the form loads; OK only closes the window.
''' </summary>
Public Class Copyright1

    Private Sub Copyright1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Info über " & Application.ProductName
        lblProdukt.Text = Application.ProductName
        lblVersion.Text = "Version " & Application.ProductVersion
        lblCopyright.Text = "Copyright © " & Application.CompanyName
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
