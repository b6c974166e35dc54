Public Class TeilTests
    Inherits FensterTest

    ''' <summary>
    ''' Opens the rate editor as a user would: loads Form1, shows frmKleines, invokes its link
    ''' handler with no event args and returns the default frmOpt1 instance.
    ''' </summary>
    Private Function SaetzeBearbeiten() As frmOpt1
        Form1Geladen()
        Dim k As frmKleines = Programm.MyProject.Forms.frmKleines
        k.Show()
        Rufe(k, "LinkLabel1_LinkClicked", k.LinkLabel1, Nothing)
        Return Programm.MyProject.Forms.frmOpt1
    End Function

    <Fact>
    Public Sub Neuer_Satz_steht_nach_OK_und_beim_naechsten_Start_in_der_Liste()
        Dim o = SaetzeBearbeiten()
        o.TextBox1.Text = "16"
        o.Button1.PerformClick()
        o.Button3.PerformClick()
        ' Starting from the saved rates 19 and 7, OK appends 16 and refills Form1's x at once. The
        ' reload then checks the saved setting.
        Assert.Equal({"19", "7", "16"}, Programm.MyProject.Forms.Form1.x.Items.Cast(Of String)())

        Assert.Equal({"19", "7", "16"}, Form1Geladen(neustart:=True).x.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Leerer_Satz_wird_nicht_hinzugefuegt()
        Dim o = SaetzeBearbeiten()
        ' An empty box fails IsNumeric, so nothing is added.
        o.TextBox1.Text = ""
        o.Button1.PerformClick()
        Assert.Equal({"19", "7"}, o.ListBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Keine_neuere_Version_startet_ohne_Frage()
        Dim datei = IO.Path.GetTempFileName()
        IO.File.WriteAllText(datei, "0.0.0.1")
        Dim f = Form1Geladen()
        Programm.MySettings.Default("UpdateUrl") = New Uri(datei).AbsoluteUri
        Updatepruefung()
        Assert.True(f.Visible)
        IO.File.Delete(datei)
    End Sub

    <Fact>
    Public Sub Unlesbare_UpdateUrl_wirft_nichts()
        ' FehlendeDatei points at a file that does not exist, and the failed download must be
        ' swallowed.
        Programm.MySettings.Default("UpdateUrl") = FehlendeDatei
        Updatepruefung()
    End Sub

    <Fact>
    Public Sub Autostart_schreibt_und_loescht_den_Run_Eintrag()
        Const Run = "Software\Microsoft\Windows\CurrentVersion\Run"
        Dim a As frmAuto = Programm.MyProject.Forms.frmAuto
        a.Show()
        a.CheckBox1.Checked = True
        a.Button1.PerformClick()
        Using key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(Run)
            Assert.Equal("""" & Application.ExecutablePath & """", key.GetValue("MwSt. 2013"))
        End Using

        ' The closed form was disposed, so this is a new instance whose Load reads the registry
        ' value back.
        a = Programm.MyProject.Forms.frmAuto
        a.Show()
        Assert.True(a.CheckBox1.Checked)
        a.CheckBox1.Checked = False
        a.Button1.PerformClick()
        Using key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(Run)
            Assert.Null(key.GetValue("MwSt. 2013"))
        End Using
    End Sub

    <Fact>
    Public Sub Kleine_Ansicht_rechnet_in_beide_Richtungen()
        Dim k As frmKleines = Programm.MyProject.Forms.frmKleines
        k.x.Text = "7"
        k.Show()
        k.netto.Text = "100"
        Taste(k, "netto_KeyPress", ChrW(13))
        Assert.Equal({"7.00", "107.00"}, {k.mwstanteil.Text, k.brutto.Text})

        k.brutto.Text = "107"
        Taste(k, "brutto_KeyPress", ChrW(13))
        Assert.Equal({"100.00", "7.00"}, {k.netto.Text, k.mwstanteil.Text})

        ' A non-number leaves the other fields alone: tax stays 7.00 and gross keeps "-".
        k.brutto.Text = "-"
        Taste(k, "brutto_KeyPress", ChrW(13))
        k.netto.Clear()
        Taste(k, "netto_KeyPress", ChrW(13))
        Assert.Equal({"7.00", "-"}, {k.mwstanteil.Text, k.brutto.Text})
    End Sub

    <Fact>
    Public Sub Kleine_Ansicht_gibt_Kopieren_frei_und_Neu_sperrt_es_wieder()
        Dim k As frmKleines = Programm.MyProject.Forms.frmKleines
        k.x.Text = "19"
        k.Show()
        ' The copy buttons start disabled and the first calculation enables them.
        Assert.False(k.Button1.Enabled)
        k.netto.Text = "100"
        Taste(k, "frmKleines_KeyPress", ChrW(13))
        Taste(k, "netto_KeyPress", ChrW(13))
        Assert.True(k.Button1.Enabled And k.Button2.Enabled And k.Button3.Enabled)
        k.Button3.PerformClick()
        Assert.Equal("119.00", Clipboard.GetText())
        ' Ctrl+V empties both boxes. With all three boxes empty, the copy buttons and Ctrl+C leave
        ' an empty clipboard.
        Clipboard.SetText("Summe")
        Taste(k, "brutto_KeyPress", ChrW(22))
        Taste(k, "netto_KeyPress", ChrW(22))
        Assert.Equal({"", ""}, {k.netto.Text, k.brutto.Text})
        k.mwstanteil.Clear()
        k.Button1.PerformClick()
        k.Button2.PerformClick()
        Taste(k, "netto_KeyPress", ChrW(3))
        Taste(k, "brutto_KeyPress", ChrW(3))
        Assert.Equal("", Clipboard.GetText())

        ' Button4 clears the fields and disables copying again.
        k.Button4.PerformClick()
        Assert.Equal({"", "", ""}, {k.netto.Text, k.mwstanteil.Text, k.brutto.Text})
        Assert.False(k.Button1.Enabled Or k.Button2.Enabled Or k.Button3.Enabled)
    End Sub

    <Fact>
    Public Sub Kleine_Ansicht_gibt_Werte_und_Satz_an_Form1_zurueck()
        Dim f = Form1Geladen()
        ' ToolStripButton2_Click blocks in the frmKleines dialog, so the timer step fills it and
        ' presses Button5.
        ImDialog(
            Sub()
                Dim k As frmKleines = Programm.MyProject.Forms.frmKleines
                k.x.Text = "7"
                k.netto.Text = "100" : k.mwstanteil.Text = "7.00" : k.brutto.Text = "107.00"
                k.Button5.PerformClick()
            End Sub)
        Rufe(f, "ToolStripButton2_Click", f.ToolStripButton2, EventArgs.Empty)
        Assert.False(Programm.MyProject.Forms.frmKleines.Visible)
        Assert.True(f.Visible And f.Enabled)
        ' The rate and all three amounts arrive in Form1, and Form1 is visible and enabled again.
        Assert.Equal({"7", "100", "7.00", "107.00"}, {f.x.Text, f.netto.Text, f.mwstanteil.Text, f.brutto.Text})
    End Sub

    <Fact>
    Public Sub Copyright_zeigt_Name_Version_Copyright_und_Firma()
        Dim f = Form1Geladen()
        Dim texte As String() = Nothing
        ImDialog(
            Sub()
                Dim box = Application.OpenForms.OfType(Of Copyright1)().Single()
                texte = {box.LabelProductName.Text, box.LabelVersion.Text, box.LabelCopyright.Text, box.LabelCompanyName.Text}
                box.Close()
            End Sub)
        f.ToolStripButton4.PerformClick()
        Assert.Equal({"MwSt. 2013", "Version 1.0.0.0", "Copyright © 2013 Pelbemex NRW", "Pelbemex NRW"}, texte)
    End Sub

End Class
