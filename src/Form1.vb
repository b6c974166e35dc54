''' <summary>
''' Works out German VAT amounts: the rate is read from x.Text and divided by 100, Enter in the
''' gross field derives net and tax, and Enter in the net field derives tax and gross, each rounded
''' to two places. The field key handlers let only digit-like keys, Backspace, copy, paste and Enter
''' through, and the form-level KeyPress sees every key first. Form1_Load restores the rate,
''' always-on-top flag, window position, licence state and update option from My.Settings, and menu
''' handlers write them back. The licence key decides whether the settings and small-window buttons
''' work, and is checked in both Form1_Load and Button3_Click. Other handlers copy values to the
''' clipboard or start the help file, calculator, updater or web pages.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Environment.Exit ends the process at once, so forms do not go through their normal closing
    ''' sequence.
    ''' </summary>
    Private Sub ToolStripButton7_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton7.Click
        'Programm schließen
        Environment.Exit(0)
    End Sub


   Private Sub ToolStripButton6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton6.Click
        'Autostart
        frmAuto.ShowDialog(Me)
    End Sub


    Private Sub ToolStripButton4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton4.Click

        Dim box As New Copyright1
        box.ShowDialog(Me)
    End Sub


    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
        ' The help file is expected next to the executable, and Process.Start hands it to whatever
        ' program is registered for its type.
        System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath & "\mwst.chm")
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        ' This form is hidden first, then the four texts are copied into the default frmKleines
        ' instance, which ShowDialog keeps in front until it closes; nothing here shows this form
        ' again.
        Me.Hide()
        frmKleines.x.Text = x.Text
        frmKleines.netto.Text = netto.Text
        frmKleines.brutto.Text = brutto.Text
        frmKleines.mwstanteil.Text = mwstanteil.Text
        frmKleines.ShowDialog()
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        ' Only the three amount fields are emptied; the rate in x is kept for the next entry, and
        ' focus goes back to net.
        netto.Clear()
        mwstanteil.Clear()
        brutto.Clear()
        netto.Select()
    End Sub

    Private Sub brutto_Enter(sender As Object, e As System.EventArgs) Handles brutto.Enter
        ' Each input field, including MaskedTextBox1 below, turns light yellow while focused and
        ' white again when left.
        brutto.BackColor = System.Drawing.Color.LemonChiffon
    End Sub

    Private Sub brutto_Leave(sender As Object, e As System.EventArgs) Handles brutto.Leave
        brutto.BackColor = System.Drawing.Color.White
    End Sub

    Private Sub netto_Enter(sender As Object, e As System.EventArgs) Handles netto.Enter
        netto.BackColor = System.Drawing.Color.LemonChiffon
    End Sub

    Private Sub netto_Leave(sender As Object, e As System.EventArgs) Handles netto.Leave
        netto.BackColor = System.Drawing.Color.White
    End Sub

    Private Sub mwstanteil_Enter(sender As Object, e As System.EventArgs) Handles mwstanteil.Enter
        mwstanteil.BackColor = System.Drawing.Color.LemonChiffon
    End Sub

    Private Sub mwstanteil_Leave(sender As Object, e As System.EventArgs) Handles mwstanteil.Leave
        mwstanteil.BackColor = System.Drawing.Color.White
    End Sub

    Private Sub x_Enter(sender As Object, e As System.EventArgs) Handles x.Enter
        x.BackColor = System.Drawing.Color.LemonChiffon
    End Sub

    Private Sub x_Leave(sender As Object, e As System.EventArgs) Handles x.Leave
        x.BackColor = System.Drawing.Color.White
    End Sub

    Private Sub brutto_KeyPress(sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles brutto.KeyPress
        Dim mwst As Double
        Dim prozent As Double
        Dim prozentw As Double

        With sender


            ' These are character codes: 22 is Ctrl+V and 8 is Backspace. 44 to 57 lets through
            ' comma, minus, period, slash and the digits, and Case Else swallows every other key.
            Select Case (Asc(e.KeyChar))

                ' The field is emptied before the paste goes through, so pasted text replaces the
                ' old content. Pasted text skips the key filter, but Enter checks it with
                ' IsNumeric.
                Case 22
                    brutto.Select()
                    brutto.Clear()
                    brutto.SelectionStart = Len(My.Computer.Clipboard.GetText)

                ' Keys.Enter is 13, the code of the Enter character; Handled keeps it out of the
                ' box.
                Case Keys.Enter '= Enter gedrückt
                    e.Handled = True

                    ' An empty or non-numeric rate or amount leaves the fields as they are.
                    If Not IsNumeric(x.Text) Or Not IsNumeric(brutto.Text) Then Exit Select
                    mwst = CDbl(x.Text)
                    prozent = mwst / 100
                    prozentw = 1 + prozent

                    ' Net is gross divided by one plus the rate fraction, e.g. 119 at rate 19
                    ' gives 119 / 1.19 = 100.00.
                    ' Format "0.00" rounds to two places and uses the current culture's decimal
                    ' sign, and CDbl parses back with the same culture.
                    netto.Text = Format(CDbl(brutto.Text) / prozentw, "0.00")
                    mwstanteil.Text = Format(mwstanteil.Text, "0.00")

                    ' The tax share is taken from the rounded net text, so net plus tax always
                    ' equals the shown gross, e.g. 100 at 19 gives 84.03 and 15.97.
                    mwstanteil.Text = Format(CDbl(brutto.Text) - CDbl(netto.Text), "0.00")

                    'Ende Enter gedrückt
                Case 44 To 57 'Zeichen von Komma bis Ziffer 9

                Case Asc(vbCtrlC) 'Ctrl+C

                    System.Windows.Forms.Clipboard.Clear()
                    ' An empty field leaves the clipboard empty, as SetText refuses an empty text.
                    If brutto.Text <> "" Then System.Windows.Forms.Clipboard.SetText(brutto.Text)

                ' Backspace falls through unhandled so the box can still delete.
                Case 8 'Backspace

                Case Else
                    e.Handled = True

            End Select

        End With
    End Sub

    ''' <summary>
    ''' Mirrors the gross handler in the opposite direction; the same key rules apply, and Enter
    ''' derives the tax and gross from net and the rate.
    ''' </summary>
    Private Sub netto_KeyPress(sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles netto.KeyPress
        With sender
            Select Case Asc(e.KeyChar)

                ' As in the gross field, emptying first makes the paste replace the whole content.
                Case 22 'Strg+V
                    netto.Select()
                    netto.Clear()
                    netto.SelectionStart = Len(My.Computer.Clipboard.GetText)
                Case 44 To 57 'Zeichen von Komma bis Ziffer 9

                Case Asc(vbCtrlC) 'Ctrl+C

                    System.Windows.Forms.Clipboard.Clear()
                    If netto.Text <> "" Then System.Windows.Forms.Clipboard.SetText(netto.Text)

                Case Keys.Enter 'Enter gedrückt
                    e.Handled = True
                    ' Nothing changes unless both the net text and x.Text parse as numbers.
                    If Not IsNumeric(netto.Text) Or Not IsNumeric(x.Text) Then Exit Select

                    ' Tax is net times rate over 100, rounded, e.g. 100 at 19 gives 19.00.
                    mwstanteil.Text = Format(CDbl(netto.Text) * CDbl(x.Text) / 100, "0.00")
                    ' Gross is built from the rounded tax text, so the shown parts add up, e.g.
                    ' 84.03 at 19 gives tax 15.97 (from 15.9657) and gross 100.00.
                    brutto.Text = Format(CDbl(netto.Text) + CDbl(mwstanteil.Text), "0.00")

                Case 8 'Backspace

                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub netto_VisibleChanged(sender As Object, e As System.EventArgs) Handles netto.VisibleChanged
        ' Selecting net whenever its visibility changes gives it the focus when the form first
        ' appears.
        netto.Select()
    End Sub

    ''' <summary>
    ''' With KeyPreview this runs before the focused field's handler. Only lower case "n"
    ''' clears the fields, and the field handlers then drop that key.
    ''' </summary>
    Private Sub Form1_KeyPress(sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        With sender
            Select Case Asc(e.KeyChar)

                ' Unlike the toolbar clear button, this does not move focus back to net.
                Case Asc("n") 'Taste "n"
                    mwstanteil.Clear()
                    netto.Clear()
                    brutto.Clear()

                Case Else

            End Select
        End With
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Needed so Form1_KeyPress sees keys before the focused field's handler.
        Me.KeyPreview = True
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' Upgrade runs only while the Upgraded flag is false, and the flag is set right after, so
        ' later starts skip it.
        If My.Settings.Upgraded = False Then
            My.Settings.Upgrade()
            My.Settings.Upgraded = True
        End If

        ' Runs before x is given its value, so anything it does to x comes before the saved rate
        ' or first entry is chosen.
        Call Satz_einlesen()

        ' A saved rate text wins; with none, the first list entry is taken, which needs the list
        ' to hold at least one item.
        If My.Settings.MwStProzent <> "" Then
            x.Text = My.Settings.MwStProzent
        Else
            x.SelectedIndex = 0
        End If

        ' Setting Checked raises CheckBox1_CheckedChanged when the value changes, which applies
        ' TopMost and saves the setting again.
        If My.Settings.VorderCheck <> 0 Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If

        Dim snr As String = My.Settings.Lizenz

        ' Any stored key other than this exact text locks the settings and small-window buttons,
        ' shows the registration link and opens frmInfo without blocking, owned by this form.
        ' Panel1 starts hidden either way and only LinkLabel2 reveals it.
        If snr <> "XXXXX-XXXXX-XXXXX-XXXXX" Then
            ToolStripSplitButton1.Enabled = False ' Einstellungen
            ToolStripButton2.Enabled = False 'Mini
            PictureBox1.Visible = False
            Panel1.Visible = False
            LinkLabel2.Visible = True
            frmInfo.Show(Me)
        Else
            ToolStripSplitButton1.Enabled = True ' Einstellungen
            ToolStripButton2.Enabled = True 'Mini
            PictureBox1.Visible = True
            Panel1.Visible = False
            LinkLabel2.Visible = False

        End If

        ' A saved Left of 0 counts as never saved and centres the window, e.g. on first start when
        ' both positions are 0; a window really saved at the left edge is centred too.
        Me.Top = My.Settings.StartpositionTop
        Me.Left = My.Settings.StartpositionLeft

        If My.Settings.StartpositionLeft = 0 Then
            Me.CenterToScreen()
        End If

        ' The menu check mirrors the setting, and the update check only runs when it is on, all
        ' while the wait cursor is shown.
        AutomatischAufUpdatesPrüfenToolStripMenuItem.Checked = My.Settings.AutoUpdate

        If AutomatischAufUpdatesPrüfenToolStripMenuItem.Checked = True Then

            Call Updatepruefung()
        End If
        Me.Cursor = System.Windows.Forms.Cursors.Default


    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        'Satz-Tool einblenden
        strAllItems = ""

        Dim strEintrag As Object

        For Each strEintrag In Me.x.Items
            strAllItems = strAllItems + "|" + CStr(strEintrag)
        Next

        frmOpt1.ShowDialog(Me)

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        'Immer im Vordergrund
        If CheckBox1.Checked = True Then
            Me.TopMost = True
            My.Settings.VorderCheck = CBool(CheckBox1.CheckState)
            My.Settings.Save()
        End If
        If CheckBox1.Checked = False Then
            Me.TopMost = False
            My.Settings.VorderCheck = CBool(CheckBox1.CheckState)
            My.Settings.Save()
        End If


    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Both buttons start the Windows calculator by name.
        System.Diagnostics.Process.Start("calc.exe")
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        System.Diagnostics.Process.Start("calc.exe")
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.pelbemex-nrw.de")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Opens the registration page in the default browser and then reveals the key panel with
        ' the key box focused.
        System.Diagnostics.Process.Start("http://software.pelbemex-nrw.de/sonstiges/mwst2013_reg.php")
        Panel1.Visible = True
        MaskedTextBox1.Select()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim strLizenz As String
        Dim strMsg As String
        strLizenz = MaskedTextBox1.Text

        ' The entered key must equal this exact text; a match is saved and unlocks the same
        ' controls as the matching branch in Form1_Load.
        If strLizenz = "XXXXX-XXXXX-XXXXX-XXXXX" Then
            My.Settings.Lizenz = MaskedTextBox1.Text
            My.Settings.Save()
            ToolStripSplitButton1.Enabled = True
            ToolStripButton2.Enabled = True
            PictureBox1.Visible = True
            Panel1.Visible = False
            LinkLabel2.Visible = False
        Else
            strMsg = "Der von Ihnen eingegebene Lizenzschlüssel ist nicht korrekt." + vbCr
            strMsg = strMsg + vbCr
            strMsg = strMsg + "Klicken Sie auf <Wiederholen> um den Schlüssel erneut " + vbCr
            strMsg = strMsg + "einzugeben oder klicken Sie auf <Abbrechen> um den Vorgang" + vbCr
            strMsg = strMsg + "abzubrechen."
            ' Retry empties and refocuses the key box; Cancel hides the panel and brings back the
            ' registration link, as if the panel had never been opened.
            Select Case MsgBox(strMsg, MsgBoxStyle.Critical + MsgBoxStyle.RetryCancel, "Fehler")
                Case MsgBoxResult.Retry
                    Panel1.Visible = True
                    MaskedTextBox1.Text = ""
                    MaskedTextBox1.Select()
                Case MsgBoxResult.Cancel
                    PictureBox1.Visible = False
                    Panel1.Visible = False
                    LinkLabel2.Visible = True
            End Select

        End If
    End Sub

    Private Sub MaskedTextBox1_Enter(sender As Object, e As System.EventArgs) Handles MaskedTextBox1.Enter
        MaskedTextBox1.BackColor = System.Drawing.Color.LemonChiffon
    End Sub

    Private Sub MaskedTextBox1_Leave(sender As Object, e As System.EventArgs) Handles MaskedTextBox1.Leave
        MaskedTextBox1.BackColor = System.Drawing.Color.White
    End Sub

    Private Sub MwStProzentSpeichernToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MwStProzentSpeichernToolStripMenuItem.Click
        ' Form1_Load puts this text back into x on the next start.
        My.Settings.MwStProzent = x.Text
        My.Settings.Save()
    End Sub

    Private Sub FensterpositionSpeichernToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FensterpositionSpeichernToolStripMenuItem.Click
        ' Form1_Load restores these values on the next start.
        My.Settings.StartpositionTop = Me.Top
        My.Settings.StartpositionLeft = Me.Left
        My.Settings.Save()
    End Sub

    Private Sub FensterZentrierenUndPositionSpeichernToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FensterZentrierenUndPositionSpeichernToolStripMenuItem.Click
        ' Centring comes first, so the saved values are the centred coordinates.
        Me.CenterToScreen()
        My.Settings.StartpositionTop = Me.Top
        My.Settings.StartpositionLeft = Me.Left
        My.Settings.Save()
    End Sub


    Private Sub HomepageToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HomepageToolStripMenuItem.Click
        ' Each of these menu handlers only opens a fixed web page in the default browser.
        System.Diagnostics.Process.Start("http://www.pelbemex-nrw.de")
    End Sub

    Private Sub BewertenSieUnserProgrammToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BewertenSieUnserProgrammToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://software.pelbemex-nrw.de/formulare/bewertung.php")
    End Sub

    Private Sub TeilenSieUnsFehlerMitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TeilenSieUnsFehlerMitToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://software.pelbemex-nrw.de/formulare/fehlermeldung.php")
    End Sub

    Private Sub FragenAnregungenKritikenImForumToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FragenAnregungenKritikenImForumToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://forum.pelbemex-nrw.de/index.php?page=Board&boardID=15&s=7a27c75a2ee1ab0d318e81d33b1878a29f8eb512")
    End Sub

    Private Sub UnserOnlineShopToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UnserOnlineShopToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://shop.pelbemex-nrw.de")
    End Sub

    Private Sub SpendeFürMwSt2013ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SpendeFürMwSt2013ToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://software.pelbemex-nrw.de/sonstiges/mwst_spenden.php")
    End Sub

    Private Sub ToolStripButton5_ButtonClick(sender As Object, e As System.EventArgs) Handles ToolStripButton5.ButtonClick
        ' The updater is started from the program folder and this process ends right after
        ' launching it.
        System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath & "\update.exe")
        Environment.Exit(0)
    End Sub

    Private Sub AutomatischAufUpdatesPrüfenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AutomatischAufUpdatesPrüfenToolStripMenuItem.Click
        ' Stores the item's Checked state as it stands when Click runs; Form1_Load reads it back
        ' to decide on the update check.
        My.Settings.AutoUpdate = AutomatischAufUpdatesPrüfenToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub

   Private Sub NettoKopierenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NettoKopierenToolStripMenuItem.Click
        ' The same pattern as Ctrl+C in the fields: the clipboard is emptied, and an empty field
        ' leaves it empty.
        System.Windows.Forms.Clipboard.Clear()
        If netto.Text <> "" Then System.Windows.Forms.Clipboard.SetText(netto.Text)
   End Sub

   Private Sub MToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MToolStripMenuItem.Click
        System.Windows.Forms.Clipboard.Clear()
        If mwstanteil.Text <> "" Then System.Windows.Forms.Clipboard.SetText(mwstanteil.Text)
   End Sub

   Private Sub BruttowertKopierenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BruttowertKopierenToolStripMenuItem.Click
        System.Windows.Forms.Clipboard.Clear()
        If brutto.Text <> "" Then System.Windows.Forms.Clipboard.SetText(brutto.Text)
   End Sub

   Private Sub AllesKopierenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AllesKopierenToolStripMenuItem.Click
        Dim p As String
        ' Builds three CRLF-ended lines, e.g. "100.00 (Netto)", "19.00 (19 %)" and "119.00
        ' (Brutto)"; the line endings mean the text is never empty, so it is copied without a
        ' check.
        p = netto.Text + " (Netto)" + Chr(13) + Chr(10)
        p = p + mwstanteil.Text + " (" + x.Text + " %)" + Chr(13) + Chr(10)
        p = p + brutto.Text + " (Brutto)" + Chr(13) + Chr(10)

        System.Windows.Forms.Clipboard.SetText(p)
   End Sub

    Private Sub FindeUnsBeiFacebookToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FindeUnsBeiFacebookToolStripMenuItem.Click
        ' This menu item and ToolStripButton8 open the same page.
        System.Diagnostics.Process.Start("http://www.facebook.com/mwst2013")
    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As System.EventArgs) Handles ToolStripButton8.Click
        System.Diagnostics.Process.Start("http://www.facebook.com/mwst2013")
    End Sub

   Private Sub ToolStripButton9_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton9.Click
        ' This button and the menu item below open the same page.
        System.Diagnostics.Process.Start("https://plus.google.com/100000000000000000000")
   End Sub

   Private Sub MwSt2013BeiGoogleToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MwSt2013BeiGoogleToolStripMenuItem.Click
        System.Diagnostics.Process.Start("https://plus.google.com/100000000000000000000")
   End Sub
End Class
