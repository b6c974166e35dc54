''' <summary>
''' A small window for converting between net price, tax amount and gross price using the tax rate
''' in x, with buttons to copy each value to the clipboard. Pressing Enter in netto or brutto fills
''' in the other two fields. On load, the window restores its saved position and always-on-top
''' setting. It hands its values back to Form1 when the view is switched, and asks before ending the
''' whole program when it is closed. With KeyPreview on, the form-level key handler runs before each
''' text box's own handler.
''' </summary>
Public Class frmKleines
    Private Sub frmKleines_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim gesamt2013 As String
        gesamt2013 = "Wollen Sie das komplette Programm beenden?" & vbCr & vbCr & "Falls Sie nur die Ansicht wechseln wollten, dann" & vbCr & "klicken Sie beim nächsten Mal einfach auf den " & vbCr & "Button mit dem Pfeil unten links im Fenster." & vbCr & vbCr & "Klicken Sie auf <NEIN> um die Ansicht zu wechseln" & vbCr & "ohne das Programm zu beenden."

        Select Case MsgBox(gesamt2013, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "MwSt. 2013 beenden")

            Case vbYes
                My.Settings.StartKleinTop = Me.Top
                My.Settings.StartKleinLeft = Me.Left
                My.Settings.Save()
                Environment.Exit(0)

            Case vbNo
                Form1.Show()
                Exit Sub

        End Select
    End Sub

    Private Sub frmKleines_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' KeyPreview lets frmKleines_KeyPress see every keystroke, such as n and Esc, before the
        ' focused text box does.
        Me.KeyPreview = True
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        ' Each copy button is enabled only when its own field already holds text.
        If netto.TextLength > 0 Then Button1.Enabled = True
        If mwstanteil.TextLength > 0 Then Button2.Enabled = True
        If brutto.TextLength > 0 Then Button3.Enabled = True

        Me.Cursor = Cursors.WaitCursor

        Call Satz_einlesen_kleines_Fenster()
        If My.Settings.VorderCheckKlein = True Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If

        ' Restores the position saved on exit or on a view switch. A saved Left of 0 counts as no
        ' saved position, so the window is centred.
        Me.Top = My.Settings.StartKleinTop
        Me.Left = My.Settings.StartKleinLeft
        If My.Settings.StartKleinLeft = 0 Then Me.CenterToScreen()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub brutto_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles brutto.Enter
        ' The focused input field is highlighted, and Leave turns it white again; the same pair
        ' exists for netto, mwstanteil and x.
        brutto.BackColor = Color.LemonChiffon
    End Sub

    Private Sub brutto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles brutto.Leave
        brutto.BackColor = Color.White
    End Sub

    Private Sub netto_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles netto.Enter
        netto.BackColor = Color.LemonChiffon
    End Sub

    Private Sub netto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles netto.Leave
        netto.BackColor = Color.White
    End Sub

    Private Sub mwstanteil_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles mwstanteil.Enter
        mwstanteil.BackColor = Color.LemonChiffon
    End Sub

    Private Sub mwstanteil_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mwstanteil.Leave
        mwstanteil.BackColor = Color.White
    End Sub

    Private Sub x_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles x.Enter
        x.BackColor = Color.LemonChiffon
    End Sub

    Private Sub x_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles x.Leave
        x.BackColor = Color.White
    End Sub

    Private Sub brutto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles brutto.KeyPress

        With sender
            ' Each keystroke is filtered by its character code, and anything not matched below is
            ' swallowed.
            Select Case Asc(e.KeyChar)
                ' The box is focused and emptied, and the caret goes to the clipboard text's
                ' length; the keystroke itself is not marked handled.
                Case 22                                 ' Taste Strg + V
                    brutto.Select()
                    brutto.Clear()
                    brutto.SelectionStart = Len(My.Computer.Clipboard.GetText)

                Case Keys.Enter                         'Wenn <Enter> gedrückt wurde
                    e.Handled = True                    'Beep unterbinden
                    ' Non-numeric rate or gross input leaves all fields unchanged.
                    If Not IsNumeric(x.Text) Or Not IsNumeric(brutto.Text) Then Exit Select

                    '1 draufaddieren und mit 100 teilen
                    Dim faktor As Double = 1 + CDbl(x.Text) / 100
                    '   netto ausrechnen 
                    Dim nettoausgerechnet As Double = CDbl(brutto.Text) / faktor

                    ' Net is gross divided by (1 + rate/100). With x = 19 and brutto = 119, faktor
                    ' is 1.19, so netto becomes 100.00.
                    netto.Text = Format(nettoausgerechnet, "0.00")

                    mwstanteil.Text = Format(mwstanteil.Text, "0.00")
                    ' The tax is worked out from the rounded netto text, so brutto minus netto
                    ' holds exactly: 119 - 100.00 gives 19.00.
                    mwstanteil.Text = Format(CDbl(brutto.Text) - CDbl(netto.Text), "0.00")

                ' These codes cover ',', '-', '.', '/', the digits, Backspace and 13. Because the
                ' Enter case sits above, 13 never reaches this branch.
                Case 44 To 57, 8, 13 'Komma, Bindestrich, Punkt, Schrägstrich, Zahlen 0-9 sowie Backspace, ENTER
                ' Ctrl+C copies the whole field, not just the selection, and leaves the clipboard
                ' empty if the field is blank.
                Case Asc(vbCtrlC)
                    Clipboard.Clear()
                    If brutto.Text <> "" Then Clipboard.SetText(brutto.Text)
                Case Else
                    e.Handled = True

            End Select
        End With

    End Sub

    Private Sub netto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles netto.KeyPress
        With sender
            Select Case Asc(e.KeyChar)
                Case 22
                    netto.Select()
                    netto.Clear()
                    netto.SelectionStart = Len(My.Computer.Clipboard.GetText)

                ' Enter is not in this range, so it falls through to its own case below.
                Case 44 To 57, 8 'Komma, Bindestrich, Punkt, Schrägstrich, Zahlen 0-9 sowie Backspace
                Case Asc(vbCtrlC)
                    Clipboard.Clear()
                    If netto.Text <> "" Then Clipboard.SetText(netto.Text)

                Case Keys.Enter
                    e.Handled = True
                    If Not IsNumeric(netto.Text) Or Not IsNumeric(x.Text) Then Exit Select
                    ' Tax is net times rate/100. With netto = 100 and x = 19 this gives 19.00, and
                    ' brutto then becomes 119.00.
                    Dim auszurechnen As Double = CDbl(netto.Text) * CDbl(x.Text) / 100
                    mwstanteil.Text = Format(auszurechnen, "0.00")

                    brutto.Text = Format(CDbl(netto.Text) + CDbl(mwstanteil.Text), "0.00")

                Case Else
                    e.Handled = True
            End Select

        End With


    End Sub

    Private Sub netto_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles netto.VisibleChanged
        ' Focus moves back to netto whenever its visibility changes, for example when the window
        ' is shown again.
        netto.Select()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' TopMost follows the box, and the state is saved at once so the next load restores it.
        If CheckBox1.Checked Then
            Me.TopMost = True
            My.Settings.VorderCheckKlein = CheckBox1.CheckState
            My.Settings.Save()
        End If

        If CheckBox1.Checked = False Then
            Me.TopMost = False
            My.Settings.VorderCheckKlein = CheckBox1.CheckState
            My.Settings.Save()

        End If
    End Sub

    ''' <summary>
    ''' Switches back to the main view. It saves the position, copies all four values into Form1 so
    ''' nothing is lost, then hides this window instead of closing it, which would trigger the exit
    ''' prompt.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        My.Settings.StartKleinTop = Me.Top
        My.Settings.StartKleinLeft = Me.Left
        My.Settings.Save()

        Form1.netto.Text = netto.Text
        Form1.brutto.Text = brutto.Text
        Form1.mwstanteil.Text = mwstanteil.Text

        Form1.x.Text = x.Text

        Me.Hide()

        Form1.Show()
        ' Mono leaves Form1 disabled when a ShowDialog ends through Hide.
        Form1.Enabled = True

    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Clearing the fields also disables the copy buttons, since there is nothing left to copy.
        netto.Clear()

        mwstanteil.Clear()

        brutto.Clear()

        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False

        netto.Select()

    End Sub

    Private Sub frmKleines_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        With sender
            Select Case Asc(e.KeyChar)

                ' Because of KeyPreview, n clears all fields even while a text box has focus.
                Case Asc("n")
                    mwstanteil.Clear()
                    netto.Clear()
                    brutto.Clear()
                    Button1.Enabled = False
                    Button2.Enabled = False
                    Button3.Enabled = False
                    netto.Select()

                Case Asc(vbEsc)
                    ' Closing raises FormClosed, which asks whether to exit the program or switch
                    ' views.
                    Me.Close()


            End Select
        End With


        ' This handler runs before the focused text box applies the keystroke, so the buttons
        ' reflect the text as it was before this key.
        If netto.Text > "" Or brutto.Text > "" Then
            Button1.Enabled = True
            Button2.Enabled = True
            Button3.Enabled = True
        Else
            Button1.Enabled = False
            Button2.Enabled = False
            Button3.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The clipboard is cleared first, so an empty field leaves it empty.
        Clipboard.Clear()
        If netto.Text <> "" Then Clipboard.SetText(netto.Text)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Clipboard.Clear()
        If mwstanteil.Text <> "" Then Clipboard.SetText(mwstanteil.Text)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Clipboard.Clear()
        If brutto.Text <> "" Then Clipboard.SetText(brutto.Text)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The items of x are joined into strAllItems with "|" before each one. Items 7 and 19 give
        ' "|7|19". Then frmOpt1 is shown, owned by this window.
        strAllItems = ""
        Dim item As Object
        For Each item In x.Items
            strAllItems &= "|"
            strAllItems &= item
        Next
        frmOpt1.Show(Me)

    End Sub

End Class
