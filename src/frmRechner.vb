''' <summary>
''' Calculator window: Enter in the input box or the equals button evaluates the expression. It then
''' shows "input = result" above the box and puts the result back in the box, selected, as the next
''' input.
''' </summary>
Public Class frmRechner

    ' DataTable.Compute rechnet + - * / und Klammern; es erwartet den Punkt als Dezimalzeichen.
    Private Sub Berechnen()
        Dim ergebnis As String
        Try
            ' For example, 2,5*2 becomes 2.5*2 and gives 5; any failure shows Fehler instead.
            ergebnis = CDbl(New DataTable().Compute(txtEingabe.Text.Replace(",", "."), "")).ToString()
        Catch ex As Exception
            ergebnis = "Fehler"
        End Try
        lblErgebnis.Text = txtEingabe.Text & " = " & ergebnis
        txtEingabe.Text = ergebnis
        txtEingabe.SelectAll()
    End Sub

    Private Sub btnGleich_Click(sender As Object, e As EventArgs) Handles btnGleich.Click
        Berechnen()
    End Sub

    Private Sub txtEingabe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEingabe.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            Berechnen()
        End If
    End Sub
End Class
