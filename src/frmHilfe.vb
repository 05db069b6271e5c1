''' <summary>
''' Help window that fills a text box with fixed German instructions for the net/gross VAT
''' calculator when it loads; its close button shuts it.
''' </summary>
Public Class frmHilfe

    Private Sub frmHilfe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The whole text is set again on each load. A double vbCrLf leaves a blank line between
        ' topics, and a single one starts each key line. The text only describes the fields, keys
        ' and copy options, so it must be edited by hand whenever any of them changes.
        txtHilfe.Text = "Netto: Nettowert eingeben und Enter drücken. MwSt.-Anteil und Bruttowert werden berechnet." & vbCrLf & vbCrLf _
            & "Brutto: Bruttowert eingeben und Enter drücken. Nettowert und MwSt.-Anteil werden berechnet." & vbCrLf & vbCrLf _
            & "MwSt.-Anteil: zeigt die Steuer zum gewählten Satz; das Feld ist schreibgeschützt." & vbCrLf & vbCrLf _
            & "Mehrwertsteuer (%): Steuersatz aus der Liste wählen. Mit ""Bearbeiten..."" lassen sich weitere Sätze speichern." & vbCrLf & vbCrLf _
            & "In Netto und Brutto sind nur Ziffern, Komma, Punkt, Minus und Schrägstrich erlaubt." & vbCrLf & vbCrLf _
            & "Tasten:" & vbCrLf _
            & "  Enter - Ergebnis berechnen" & vbCrLf _
            & "  n - alle Felder leeren" & vbCrLf _
            & "  Strg+N - Neu: alle Felder leeren" & vbCrLf _
            & "  Strg+C - im Netto- bzw. Bruttofeld dessen Wert kopieren" & vbCrLf & vbCrLf _
            & "Kopieren: über die Schaltfläche ""Kopieren"" den Nettowert, den MwSt.-Anteil, den Bruttowert " _
            & "oder die ganze Berechnung in die Zwischenablage kopieren." & vbCrLf & vbCrLf _
            & "Rechner-Symbol: öffnet den Taschenrechner. In den Einstellungen wählen Sie zwischen dem " _
            & "integrierten und dem Windows-Rechner."
    End Sub

    Private Sub btnSchliessen_Click(sender As Object, e As EventArgs) Handles btnSchliessen.Click
        Me.Close()
    End Sub
End Class
