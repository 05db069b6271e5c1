''' <summary>
''' Lets the user maintain an ordered list of entries that is kept as one string, strAllItems, in
''' which each entry is preceded by a "|", for example "|7|19". Loading splits that string into
''' ListBox1. The text box and Button1 append entries, ButtonX1 deletes the selected ones, and four
''' buttons move the selected entry through the lb_Move helpers. ButtonX2 joins the list back into
''' strAllItems, stores it in My.Settings.MwSt_Saetze, refills the mwstsatz lists on Form1 and
''' frmKleines with the same entries in the same order, and closes the form.
''' </summary>
Public Class frmOpt1
    Private Sub frmOpt1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Button1.Enabled = False
        ListBox1.Items.Clear()

        ' The early return is needed because Substring(1) on an empty string would throw.
        If strAllItems = "" Then Return

        Dim temp() As String

        ' Substring(1) drops the leading "|" so Split yields no empty first element, and "|7|19"
        ' gives "7" and "19".
        temp = strAllItems.Substring(1).Split("|")

        For w = 0 To temp.Length - 1

            ListBox1.Items.Add(temp(w))

        Next

    End Sub
    Private Sub lb_MoveFirst(ByVal sender As System.Windows.Forms.ListBox)

        With sender

            Dim idx As Integer = .SelectedIndex

            ' Abbrechen, wenn bereits oberster Eintrag ausgewählt ist  
            If idx <= 0 Then Return

            ' Aktuellen Eintrag temporär speichern  
            Dim o As Object = .SelectedItem

            ' Aktuellen Eintrag entfernen und ganz nach oben setzen 
            .Items.RemoveAt(idx)
            .Items.Insert(0, o)

            ' Ganz oberen Eintrag auswählen 
            .SelectedIndex = 0

        End With

    End Sub
    Private Sub lb_MovePrev(ByVal sender As System.Windows.Forms.ListBox)

        With sender

            Dim idx As Integer = .SelectedIndex

            ' Abbrechen, wenn bereits oberster Eintrag ausgewählt ist  
            If idx <= 0 Then Return

            ' Aktuellen Eintrag temporär speichern  
            Dim o As Object = .SelectedItem

            ' Aktuellen Eintrag entfernen und eine Zeile 
            ' nach oben setzen  
            .Items.RemoveAt(idx)
            .Items.Insert(idx - 1, o)

            ' Einen Eintrag weiter oben auswählen 
            .SelectedIndex = idx - 1

        End With

    End Sub
    Private Sub lb_MoveNext(ByVal sender As System.Windows.Forms.ListBox)

        With sender

            Dim idx As Integer = .SelectedIndex

            ' Abbrechen, wenn nichts oder bereits unterster Eintrag ausgewählt ist  
            If idx < 0 Or idx >= .Items.Count - 1 Then Return

            ' Aktuellen Eintrag temporär speichern  
            Dim o As Object = .SelectedItem

            ' Aktuellen Eintrag entfernen und eine Zeile 
            ' nach unten setzen  
            .Items.RemoveAt(idx)
            ' The guard against Count - 1 keeps idx + 1 a valid insert position after the removal.
            ' For A, B, C with B selected, removing gives A, C, and inserting at 2 gives A, C, B.
            .Items.Insert(idx + 1, o)

            ' Einen Eintrag weiter unten auswählen 
            .SelectedIndex = idx + 1

        End With

    End Sub
    Private Sub lb_MoveLast(ByVal sender As System.Windows.Forms.ListBox)

        With sender

            Dim idx As Integer = .SelectedIndex

            ' Abbrechen, wenn nichts oder bereits unterster Eintrag ausgewählt ist  
            If idx < 0 Or idx >= .Items.Count - 1 Then Return

            ' Aktuellen Eintrag temporär speichern  
            Dim o As Object = .SelectedItem

            ' Aktuellen Eintrag entfernen und ganz unten anhängen 
            .Items.RemoveAt(idx)
            .Items.Add(o)

            ' Ganz unteren Eintrag auswählen 
            .SelectedIndex = .Items.Count - 1

        End With

    End Sub
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        Dim ascii As Short = Asc(e.KeyChar)

        ' Only character codes 44 to 57 (the comma through the digit 9) and 8 (backspace) reach
        ' the box. Anything else is swallowed, so a "|" cannot be typed into an entry.
        If (ascii < 44 Or ascii > 57) And ascii <> 8 Then e.Handled = True

    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        ' Together with the disable in Load, Button1 is enabled only while the box holds text, so
        ' an empty entry cannot be added.
        If TextBox1.TextLength > 0 Then Button1.Enabled = True
        If TextBox1.TextLength = 0 Then Button1.Enabled = False

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The text is added as typed, with no check for duplicates.
        ListBox1.Items.Add(TextBox1.Text)

        TextBox1.Text = ""

        ' Focus returns to the text box so the next entry can be typed at once.
        TextBox1.Select()

    End Sub
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click

        ' Walking from the end down means that removing an entry never shifts the positions of the
        ' lower entries still to be checked.
        For i = ListBox1.Items.Count To 0 Step -1
            If ListBox1.SelectedIndices.Contains(i) Then
                ListBox1.Items.RemoveAt(i)
            End If
        Next

    End Sub
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click

        Dim current_item As Object
        Dim temp_item As String

        ' The string is rebuilt from scratch so the saved value follows the current list order
        ' exactly.
        strAllItems = ""

        For Each current_item In ListBox1.Items
            strAllItems = strAllItems & "|" & current_item
        Next

        My.Settings.MwSt_Saetze = strAllItems

        My.Settings.Save()

        ' Both target lists are cleared before refilling so their entries are not doubled.
        Form1.mwstsatz.Items.Clear()

        frmKleines.mwstsatz.Items.Clear()

        ' With an empty list the string stays "" and splitting is skipped, so both target lists
        ' remain cleared.
        If strAllItems <> "" Then

            Dim temp() As String

            temp = strAllItems.Substring(1).Split("|")

            For w = 0 To temp.Length - 1

                temp_item = temp(w)

                Form1.mwstsatz.Items.Add(temp_item)

                frmKleines.mwstsatz.Items.Add(temp_item)

            Next

        End If

        Me.Close()

    End Sub
    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        lb_MoveFirst(ListBox1)
    End Sub
    Private Sub ButtonX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX5.Click
        lb_MovePrev(ListBox1)
    End Sub
    Private Sub ButtonX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX6.Click
        lb_MoveNext(ListBox1)
    End Sub
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        lb_MoveLast(ListBox1)
    End Sub

End Class
