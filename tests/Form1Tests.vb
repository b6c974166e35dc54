''' <summary>
''' Drives Form1 as a user would, calling its KeyPress handlers by reflection and clicking its menu
''' items. The tests check the computed amounts, the clipboard contents, the locked state without a
''' licence and the settings that survive a reload. The base class sets the invariant culture, so
''' amounts use a dot.
''' </summary>
Public Class Form1Tests
    Inherits FensterTest

    <Fact>
    Public Sub Netto_zu_Brutto()
        Dim f = Form1Geladen()
        f.x.Text = "19"
        f.netto.Text = "100"
        ' Char 13 is Enter: 100 net at 19 % gives 19.00 tax and 119.00 gross, with two decimals.
        Taste(f, "netto_KeyPress", ChrW(13))
        Assert.Equal("19.00", f.mwstanteil.Text)
        Assert.Equal("119.00", f.brutto.Text)

        ' With netto empty, Enter leaves the earlier gross amount in place.
        f.netto.Clear()
        Taste(f, "netto_KeyPress", ChrW(13))
        Assert.Equal("119.00", f.brutto.Text)
    End Sub

    <Fact>
    Public Sub Brutto_zu_Netto()
        Dim f = Form1Geladen()
        f.x.Text = "19"
        f.brutto.Text = "119"
        ' Reverse path: 119 gross at 19 % gives 119 / 1.19 = 100.00 net and 19.00 tax.
        Taste(f, "brutto_KeyPress", ChrW(13))
        Assert.Equal("100.00", f.netto.Text)
        Assert.Equal("19.00", f.mwstanteil.Text)

        ' An empty rate leaves the net amount unchanged.
        f.x.Text = ""
        Taste(f, "brutto_KeyPress", ChrW(13))
        Assert.Equal("100.00", f.netto.Text)
    End Sub

    <Fact>
    Public Sub Netto_laesst_Ziffern_durch_und_schluckt_Buchstaben()
        Dim f = Form1Geladen()
        ' Handled = True means the letter is swallowed, while a digit passes through.
        Assert.True(Taste(f, "netto_KeyPress", "a"c).Handled)
        Assert.False(Taste(f, "netto_KeyPress", "5"c).Handled)
    End Sub

    <Fact>
    Public Sub Ohne_Lizenz_startet_das_Programm_gesperrt()
        ' The test relies on no licence being stored in the settings.
        Assert.Equal("", Programm.Settings.Lizenz)
        Dim f = Form1Geladen()
        Assert.False(f.ToolStripSplitButton1.Enabled)
        Assert.False(f.ToolStripButton2.Enabled)
        Assert.True(f.LinkLabel2.Visible)
        Assert.True(Programm.MyProject.Forms.frmInfo.Visible)
    End Sub

    <Fact>
    Public Sub Neu_und_Taste_n_leeren_die_Felder()
        Dim f = Form1Geladen()
        f.netto.Text = "100" : f.mwstanteil.Text = "19.00" : f.brutto.Text = "119.00"
        f.ToolStripButton1.PerformClick()
        Assert.Equal({"", "", ""}, {f.netto.Text, f.mwstanteil.Text, f.brutto.Text})

        f.netto.Text = "100" : f.mwstanteil.Text = "19.00" : f.brutto.Text = "119.00"
        ' Form1's own KeyPress with "n" clears the fields, just as the New button does.
        Taste(f, "Form1_KeyPress", "n"c)
        Assert.Equal({"", "", ""}, {f.netto.Text, f.mwstanteil.Text, f.brutto.Text})
    End Sub

    <Fact>
    Public Sub Kopieren_legt_die_Werte_in_die_Zwischenablage()
        Dim f = Form1Geladen()
        f.x.Text = "19"
        f.netto.Text = "100" : f.mwstanteil.Text = "19.00" : f.brutto.Text = "119.00"
        f.NettoKopierenToolStripMenuItem.PerformClick()
        Assert.Equal("100", Clipboard.GetText())
        f.MToolStripMenuItem.PerformClick()
        Assert.Equal("19.00", Clipboard.GetText())
        f.BruttowertKopierenToolStripMenuItem.PerformClick()
        Assert.Equal("119.00", Clipboard.GetText())
        f.AllesKopierenToolStripMenuItem.PerformClick()
        ' Each value is written with its label, the rate with a percent sign, and every line ends
        ' in CRLF.
        Assert.Equal("100 (Netto)" & vbCrLf & "19.00 (19 %)" & vbCrLf & "119.00 (Brutto)" & vbCrLf, Clipboard.GetText())

        ' With the fields empty, the copy items and Ctrl+C (char 3) leave an empty clipboard in
        ' place of the earlier full text.
        f.netto.Clear() : f.mwstanteil.Clear() : f.brutto.Clear()
        f.NettoKopierenToolStripMenuItem.PerformClick()
        f.MToolStripMenuItem.PerformClick()
        f.BruttowertKopierenToolStripMenuItem.PerformClick()
        Taste(f, "netto_KeyPress", ChrW(3))
        Taste(f, "brutto_KeyPress", ChrW(3))
        Assert.Equal("", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub Strg_V_leert_das_Feld_fuer_den_eingefuegten_Text()
        Dim f = Form1Geladen()
        f.netto.Text = "100" : f.brutto.Text = "119.00"
        Clipboard.SetText("Summe")
        ' Char 22 is Ctrl+V, and each handler empties its box for the pasted text.
        Taste(f, "netto_KeyPress", ChrW(22))
        Taste(f, "brutto_KeyPress", ChrW(22))
        Assert.Equal({"", ""}, {f.netto.Text, f.brutto.Text})
    End Sub

    <Fact>
    Public Sub Immer_im_Vordergrund_wird_gespeichert_und_beim_naechsten_Start_gesetzt()
        Dim f = Form1Geladen()
        f.CheckBox1.Checked = True
        Assert.True(f.TopMost)
        Assert.True(Programm.Settings.VorderCheck)

        ' neustart reloads the settings from disk, so the checked state must already have been
        ' saved.
        f = Form1Geladen(neustart:=True)
        Assert.True(f.CheckBox1.Checked)
        Assert.True(f.TopMost)
    End Sub

    <Fact>
    Public Sub Einstellungsmenue_speichert_Satz_und_Fensterposition()
        Dim f = Form1Geladen()
        f.x.Text = "7"
        f.MwStProzentSpeichernToolStripMenuItem.PerformClick()
        f.Top = 50 : f.Left = 60
        f.FensterpositionSpeichernToolStripMenuItem.PerformClick()
        Assert.Equal(50, Programm.Settings.StartpositionTop)
        Assert.Equal(60, Programm.Settings.StartpositionLeft)

        f = Form1Geladen(neustart:=True)
        ' The saved rate 7 is back in x after the reload.
        Assert.Equal("7", f.x.Text)
    End Sub

End Class
