''' <summary>
''' Edits the list of rates. Load fills the list from strAllItems. The buttons add a numeric entry
''' or remove the selected one, keeping at least one entry. OK joins the list back together, saves
''' it to the settings and refills both rate boxes before closing. Cancel closes and keeps nothing.
''' </summary>
Public Class frmOpt1

    Private Sub frmOpt1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox1.Items.Clear()
        ' Expects strAllItems to hold the "|"-joined list; empty pieces are dropped.
        ListBox1.Items.AddRange(strAllItems.Split(New Char() {"|"c}, StringSplitOptions.RemoveEmptyEntries))
        TextBox1.Clear()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Hinzufügen
        If IsNumeric(TextBox1.Text) Then ListBox1.Items.Add(TextBox1.Text.Trim())
        TextBox1.Clear()
        TextBox1.Select()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Entfernen, ein Satz bleibt immer stehen
        If ListBox1.SelectedIndex >= 0 And ListBox1.Items.Count > 1 Then ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'OK
        strAllItems = ""
        For Each satz As String In ListBox1.Items
            ' Each rate gets a leading "|", so {"19", "7"} becomes "|19|7".
            strAllItems &= "|" & satz
        Next
        My.Settings.MwStSaetze = strAllItems
        My.Settings.Save()
        Call Satz_einlesen()
        Call Satz_einlesen_kleines_Fenster()
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Abbrechen
        Me.Close()
    End Sub

End Class
