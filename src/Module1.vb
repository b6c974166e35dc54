''' <summary>
''' Holds what the forms share: the "|"-joined rate list that frmOpt1 edits, refilling the x combo
''' boxes of Form1 and frmKleines from the saved rates, and an online version check that can offer
''' an update through Form1.
''' </summary>
Module Module1

    Public strAllItems As String
    Public Const vbCtrlC As Char = ChrW(3)
    Public Const vbEsc As Char = ChrW(27)

    Public Sub Satz_einlesen()
        Saetze_in_Box(Form1.x)
    End Sub

    Public Sub Satz_einlesen_kleines_Fenster()
        Saetze_in_Box(frmKleines.x)
    End Sub

    Private Sub Saetze_in_Box(ByVal box As ComboBox)
        Dim angezeigt As String = box.Text
        box.Items.Clear()
        ' Splits the MwStSaetze setting on "|" and drops empty pieces, so "|19|7" gives the items
        ' 19 and 7.
        box.Items.AddRange(My.Settings.MwStSaetze.Split(New Char() {"|"c}, StringSplitOptions.RemoveEmptyEntries))
        box.Text = angezeigt
    End Sub

    Public Sub Updatepruefung()
        Dim neueste As Version
        Try
            Using client As New System.Net.WebClient
                neueste = New Version(client.DownloadString(My.Settings.UpdateUrl).Trim())
            End Using
        Catch ex As Exception
            ' Any failure ends the check silently, whether it is a download error or text that is
            ' not a version.
            Exit Sub
        End Try

        If neueste > My.Application.Info.Version Then
            If MsgBox("Die neue Version " & neueste.ToString & " ist verfügbar." & vbCr & vbCr & "Wollen Sie jetzt aktualisieren?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Online-Update") = MsgBoxResult.Yes Then
                Form1.ToolStripButton5.PerformButtonClick()
            End If
        End If
    End Sub

End Module
