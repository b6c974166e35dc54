<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.brutto = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.x = New System.Windows.Forms.ComboBox()
        Me.mwstanteil = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.netto = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.MwStProzentSpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.FensterpositionSpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FensterZentrierenUndPositionSpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.NettoKopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BruttowertKopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.AllesKopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.HomepageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.FindeUnsBeiFacebookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BewertenSieUnserProgrammToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TeilenSieUnsFehlerMitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.FragenAnregungenKritikenImForumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnserOnlineShopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.SpendeFürMwSt2013ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripSplitButton()
        Me.AutomatischAufUpdatesPrüfenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.MwSt2013BeiGoogleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.MaskedTextBox1)
        Me.Panel1.Location = New System.Drawing.Point(12, 183)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(388, 34)
        Me.Panel1.TabIndex = 21
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.ImageKey = "6_16x16.ico"
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(186, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(162, 21)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Freischaltcode speichern"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "109.ico")
        Me.ImageList1.Images.SetKeyName(1, "23.ico")
        Me.ImageList1.Images.SetKeyName(2, "143.ico")
        Me.ImageList1.Images.SetKeyName(3, "6_16x16.ico")
        Me.ImageList1.Images.SetKeyName(4, "81.ico")
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox1.ForeColor = System.Drawing.Color.Navy
        Me.MaskedTextBox1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Insert
        Me.MaskedTextBox1.Location = New System.Drawing.Point(5, 6)
        Me.MaskedTextBox1.Mask = ">CCCCC-CCCCC-CCCCC-CCCCC"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(175, 20)
        Me.MaskedTextBox1.TabIndex = 0
        Me.MaskedTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.MaskedTextBox1, "Geben Sie hier den Ihnen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zugeteilten Lizenzcode ein.")
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Location = New System.Drawing.Point(407, 191)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(166, 21)
        Me.CheckBox1.TabIndex = 20
        Me.CheckBox1.Text = "Immer im Vordergrund"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "Setzen Sie hier ein Häkchen, wenn das Fenster" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "immer im Vordergrund bleiben soll.")
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.brutto)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Location = New System.Drawing.Point(398, 35)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(174, 145)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Brutto"
        '
        'Button2
        '
        Me.Button2.ImageKey = "23.ico"
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(145, 57)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(24, 35)
        Me.Button2.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.Button2, "Rechner starten")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'brutto
        '
        Me.brutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.brutto.Location = New System.Drawing.Point(6, 57)
        Me.brutto.Name = "brutto"
        Me.brutto.Size = New System.Drawing.Size(139, 35)
        Me.brutto.TabIndex = 11
        Me.brutto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.brutto, "Bruttobetrag bzw." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "versteuerter Betrag")
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(3, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 47)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Bitte nach Ihrer Eingabe die Enter-Taste drücken, um das Ergebnis zu erhalten."
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(3, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 35)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Geben Sie hier den Bruttowert ein, um den Nettowert zu ermitteln."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LinkLabel3)
        Me.GroupBox4.Controls.Add(Me.x)
        Me.GroupBox4.Controls.Add(Me.mwstanteil)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Location = New System.Drawing.Point(205, 35)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(174, 145)
        Me.GroupBox4.TabIndex = 18
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Steuer"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(18, 40)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(70, 14)
        Me.LinkLabel3.TabIndex = 15
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Bearbeiten..."
        Me.ToolTip1.SetToolTip(Me.LinkLabel3, "Klicken Sie hier um einen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "weiteren MwSt.-Satz zu " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "spe" & _
                "ichern.")
        '
        'x
        '
        Me.x.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x.FormattingEnabled = True
        Me.x.Items.AddRange(New Object() {"19", "7"})
        Me.x.Location = New System.Drawing.Point(88, 17)
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(58, 37)
        Me.x.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.x, "Mehrwertsteuer in Prozent")
        '
        'mwstanteil
        '
        Me.mwstanteil.BackColor = System.Drawing.SystemColors.Window
        Me.mwstanteil.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mwstanteil.ForeColor = System.Drawing.Color.Red
        Me.mwstanteil.Location = New System.Drawing.Point(6, 95)
        Me.mwstanteil.Name = "mwstanteil"
        Me.mwstanteil.ReadOnly = True
        Me.mwstanteil.Size = New System.Drawing.Size(162, 35)
        Me.mwstanteil.TabIndex = 12
        Me.mwstanteil.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.mwstanteil, "Mehrwertsteueranteil" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hier ist keine Eingabe möglich. Der " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wert kann nur ko" & _
                "piert werden.")
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(11, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(157, 16)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "MwSt.-Anteil:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(147, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 28)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "%"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(-3, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Mehrwertsteuer:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.netto)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 35)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(174, 145)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Netto"
        '
        'Button1
        '
        Me.Button1.ImageKey = "23.ico"
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(145, 57)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 35)
        Me.Button1.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button1, "Rechner starten")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(3, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 47)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Bitte nach Ihrer Eingabe die Enter-Taste drücken, um das Ergebnis zu erhalten."
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(3, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 35)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Geben Sie hier den Nettowert ein, um den Bruttowert zu ermitteln."
        '
        'netto
        '
        Me.netto.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netto.Location = New System.Drawing.Point(6, 57)
        Me.netto.Name = "netto"
        Me.netto.Size = New System.Drawing.Size(139, 35)
        Me.netto.TabIndex = 0
        Me.netto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.netto, "Nettobetrag")
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel2.ImageKey = "143.ico"
        Me.LinkLabel2.ImageList = Me.ImageList1
        Me.LinkLabel2.Location = New System.Drawing.Point(12, 183)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(194, 38)
        Me.LinkLabel2.TabIndex = 22
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Alle Funktionen dieser Software &kostenlos freischalten..."
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LinkLabel2, "Für die Registrierung wird Ihr Browser aufgerufen und die" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Internetseite für die Registrierung a" & _
                "ufgerufen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Die Adresse lautet:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "http://software.pelbemex-nrw.de/sonsti" & _
                "ges/mwst2013_reg.php")
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LinkLabel1.ImageKey = "109.ico"
        Me.LinkLabel1.ImageList = Me.ImageList1
        Me.LinkLabel1.Location = New System.Drawing.Point(234, 195)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(123, 13)
        Me.LinkLabel1.TabIndex = 21
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.pelbemex-nrw.de"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LinkLabel1, "Zur Internetseite")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.mwst2013_klein
        Me.PictureBox1.Location = New System.Drawing.Point(14, 187)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(187, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSplitButton1, Me.ToolStripSplitButton2, Me.ToolStripSeparator1, Me.ToolStripButton2, Me.ToolStripSeparator2, Me.ToolStripButton4, Me.ToolStripButton3, Me.ToolStripSplitButton3, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator10, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripSeparator3, Me.ToolStripButton7})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(583, 25)
        Me.ToolStrip1.TabIndex = 23
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Neu (oder einfach Taste ""n"" drücken)"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MwStProzentSpeichernToolStripMenuItem, Me.ToolStripSeparator5, Me.FensterpositionSpeichernToolStripMenuItem, Me.FensterZentrierenUndPositionSpeichernToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripSplitButton1.Text = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.ToolTipText = "MwSt. speichern"
        '
        'MwStProzentSpeichernToolStripMenuItem
        '
        Me.MwStProzentSpeichernToolStripMenuItem.Name = "MwStProzentSpeichernToolStripMenuItem"
        Me.MwStProzentSpeichernToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.MwStProzentSpeichernToolStripMenuItem.Text = "&MwSt.-Prozent speichern"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(288, 6)
        '
        'FensterpositionSpeichernToolStripMenuItem
        '
        Me.FensterpositionSpeichernToolStripMenuItem.Name = "FensterpositionSpeichernToolStripMenuItem"
        Me.FensterpositionSpeichernToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.FensterpositionSpeichernToolStripMenuItem.Text = "&Fensterposition speichern"
        '
        'FensterZentrierenUndPositionSpeichernToolStripMenuItem
        '
        Me.FensterZentrierenUndPositionSpeichernToolStripMenuItem.Name = "FensterZentrierenUndPositionSpeichernToolStripMenuItem"
        Me.FensterZentrierenUndPositionSpeichernToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.FensterZentrierenUndPositionSpeichernToolStripMenuItem.Text = "Fenster &zentrieren und Position speichern"
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NettoKopierenToolStripMenuItem, Me.MToolStripMenuItem, Me.BruttowertKopierenToolStripMenuItem, Me.ToolStripSeparator4, Me.AllesKopierenToolStripMenuItem})
        Me.ToolStripSplitButton2.Image = CType(resources.GetObject("ToolStripSplitButton2.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.Size = New System.Drawing.Size(83, 22)
        Me.ToolStripSplitButton2.Text = "Kopieren"
        Me.ToolStripSplitButton2.ToolTipText = "Werte in die Zwischenablage kopieren."
        '
        'NettoKopierenToolStripMenuItem
        '
        Me.NettoKopierenToolStripMenuItem.Image = CType(resources.GetObject("NettoKopierenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NettoKopierenToolStripMenuItem.Name = "NettoKopierenToolStripMenuItem"
        Me.NettoKopierenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.NettoKopierenToolStripMenuItem.Text = "&Nettowert kopieren"
        '
        'MToolStripMenuItem
        '
        Me.MToolStripMenuItem.Image = CType(resources.GetObject("MToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MToolStripMenuItem.Name = "MToolStripMenuItem"
        Me.MToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.MToolStripMenuItem.Text = "&MwSt.-Anteil kopieren"
        '
        'BruttowertKopierenToolStripMenuItem
        '
        Me.BruttowertKopierenToolStripMenuItem.Image = CType(resources.GetObject("BruttowertKopierenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BruttowertKopierenToolStripMenuItem.Name = "BruttowertKopierenToolStripMenuItem"
        Me.BruttowertKopierenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.BruttowertKopierenToolStripMenuItem.Text = "&Bruttowert kopieren"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(189, 6)
        '
        'AllesKopierenToolStripMenuItem
        '
        Me.AllesKopierenToolStripMenuItem.Image = CType(resources.GetObject("AllesKopierenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AllesKopierenToolStripMenuItem.Name = "AllesKopierenToolStripMenuItem"
        Me.AllesKopierenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.AllesKopierenToolStripMenuItem.Text = "&Alles kopieren"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(119, 22)
        Me.ToolStripButton2.Text = "Ansicht wechseln"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "Copyright"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(52, 22)
        Me.ToolStripButton3.Text = "Hilfe"
        '
        'ToolStripSplitButton3
        '
        Me.ToolStripSplitButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HomepageToolStripMenuItem, Me.ToolStripSeparator9, Me.FindeUnsBeiFacebookToolStripMenuItem, Me.MwSt2013BeiGoogleToolStripMenuItem, Me.ToolStripSeparator6, Me.BewertenSieUnserProgrammToolStripMenuItem, Me.TeilenSieUnsFehlerMitToolStripMenuItem, Me.ToolStripSeparator7, Me.FragenAnregungenKritikenImForumToolStripMenuItem, Me.UnserOnlineShopToolStripMenuItem, Me.ToolStripSeparator8, Me.SpendeFürMwSt2013ToolStripMenuItem})
        Me.ToolStripSplitButton3.Image = CType(resources.GetObject("ToolStripSplitButton3.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton3.Name = "ToolStripSplitButton3"
        Me.ToolStripSplitButton3.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripSplitButton3.Text = "ToolStripSplitButton3"
        Me.ToolStripSplitButton3.ToolTipText = "Diverse Links"
        '
        'HomepageToolStripMenuItem
        '
        Me.HomepageToolStripMenuItem.Image = CType(resources.GetObject("HomepageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HomepageToolStripMenuItem.Name = "HomepageToolStripMenuItem"
        Me.HomepageToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.HomepageToolStripMenuItem.Text = "&Homepage"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(280, 6)
        '
        'FindeUnsBeiFacebookToolStripMenuItem
        '
        Me.FindeUnsBeiFacebookToolStripMenuItem.Image = CType(resources.GetObject("FindeUnsBeiFacebookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FindeUnsBeiFacebookToolStripMenuItem.Name = "FindeUnsBeiFacebookToolStripMenuItem"
        Me.FindeUnsBeiFacebookToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.FindeUnsBeiFacebookToolStripMenuItem.Text = "Finde uns bei &Facebook"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(280, 6)
        '
        'BewertenSieUnserProgrammToolStripMenuItem
        '
        Me.BewertenSieUnserProgrammToolStripMenuItem.Image = CType(resources.GetObject("BewertenSieUnserProgrammToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BewertenSieUnserProgrammToolStripMenuItem.Name = "BewertenSieUnserProgrammToolStripMenuItem"
        Me.BewertenSieUnserProgrammToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.BewertenSieUnserProgrammToolStripMenuItem.Text = "&Bewerten Sie unser Programm"
        '
        'TeilenSieUnsFehlerMitToolStripMenuItem
        '
        Me.TeilenSieUnsFehlerMitToolStripMenuItem.Image = CType(resources.GetObject("TeilenSieUnsFehlerMitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TeilenSieUnsFehlerMitToolStripMenuItem.Name = "TeilenSieUnsFehlerMitToolStripMenuItem"
        Me.TeilenSieUnsFehlerMitToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.TeilenSieUnsFehlerMitToolStripMenuItem.Text = "Teilen Sie uns F&ehler mit"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(280, 6)
        '
        'FragenAnregungenKritikenImForumToolStripMenuItem
        '
        Me.FragenAnregungenKritikenImForumToolStripMenuItem.Image = CType(resources.GetObject("FragenAnregungenKritikenImForumToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FragenAnregungenKritikenImForumToolStripMenuItem.Name = "FragenAnregungenKritikenImForumToolStripMenuItem"
        Me.FragenAnregungenKritikenImForumToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.FragenAnregungenKritikenImForumToolStripMenuItem.Text = "Fragen, Anregungen, Kritiken im F&orum"
        '
        'UnserOnlineShopToolStripMenuItem
        '
        Me.UnserOnlineShopToolStripMenuItem.Image = CType(resources.GetObject("UnserOnlineShopToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UnserOnlineShopToolStripMenuItem.Name = "UnserOnlineShopToolStripMenuItem"
        Me.UnserOnlineShopToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.UnserOnlineShopToolStripMenuItem.Text = "Unser Online-&Shop"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(280, 6)
        '
        'SpendeFürMwSt2013ToolStripMenuItem
        '
        Me.SpendeFürMwSt2013ToolStripMenuItem.Image = CType(resources.GetObject("SpendeFürMwSt2013ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SpendeFürMwSt2013ToolStripMenuItem.Name = "SpendeFürMwSt2013ToolStripMenuItem"
        Me.SpendeFürMwSt2013ToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.SpendeFürMwSt2013ToolStripMenuItem.Text = "Spende für &MwSt. 2013"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutomatischAufUpdatesPrüfenToolStripMenuItem})
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Red
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.ToolTipText = "Online-Update"
        '
        'AutomatischAufUpdatesPrüfenToolStripMenuItem
        '
        Me.AutomatischAufUpdatesPrüfenToolStripMenuItem.Checked = True
        Me.AutomatischAufUpdatesPrüfenToolStripMenuItem.CheckOnClick = True
        Me.AutomatischAufUpdatesPrüfenToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutomatischAufUpdatesPrüfenToolStripMenuItem.Name = "AutomatischAufUpdatesPrüfenToolStripMenuItem"
        Me.AutomatischAufUpdatesPrüfenToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.AutomatischAufUpdatesPrüfenToolStripMenuItem.Text = "&Automatisch auf Updates prüfen"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.ToolTipText = "Autostartfunktion"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "ToolStripButton8"
        Me.ToolStripButton8.ToolTipText = "Finden Sie uns auf Facebook"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "ToolStripButton7"
        Me.ToolStripButton7.ToolTipText = "Programm beenden"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "ToolStripButton9"
        Me.ToolStripButton9.ToolTipText = "MwSt. 2013 auf Google+"
        '
        'MwSt2013BeiGoogleToolStripMenuItem
        '
        Me.MwSt2013BeiGoogleToolStripMenuItem.Image = CType(resources.GetObject("MwSt2013BeiGoogleToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MwSt2013BeiGoogleToolStripMenuItem.Name = "MwSt2013BeiGoogleToolStripMenuItem"
        Me.MwSt2013BeiGoogleToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.MwSt2013BeiGoogleToolStripMenuItem.Text = "MwSt. 2013 auf Google+"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(583, 224)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(599, 263)
        Me.MinimumSize = New System.Drawing.Size(599, 263)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MwSt. 2013   -   FREEWARE"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents brutto As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents x As System.Windows.Forms.ComboBox
    Friend WithEvents mwstanteil As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents netto As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents NettoKopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BruttowertKopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AllesKopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MwStProzentSpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FensterpositionSpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FensterZentrierenUndPositionSpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HomepageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BewertenSieUnserProgrammToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TeilenSieUnsFehlerMitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FragenAnregungenKritikenImForumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnserOnlineShopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SpendeFürMwSt2013ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents AutomatischAufUpdatesPrüfenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FindeUnsBeiFacebookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents MwSt2013BeiGoogleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
