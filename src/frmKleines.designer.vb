<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKleines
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
    'Kann mit dem Windows Form-Designer bearbeitet werden.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKleines))
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.brutto = New System.Windows.Forms.TextBox()
        Me.mwstanteil = New System.Windows.Forms.TextBox()
        Me.netto = New System.Windows.Forms.TextBox()
        Me.x = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(25, 68)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(16, 13)
        Me.LinkLabel1.TabIndex = 24
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "..."
        Me.ToolTip1.SetToolTip(Me.LinkLabel1, "MwSt.-Sätze bearbeiten")
        Me.LinkLabel1.UseWaitCursor = True
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.ImageKey = "210_16x16.ico"
        Me.Button5.ImageList = Me.ImageList1
        Me.Button5.Location = New System.Drawing.Point(3, 114)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(24, 24)
        Me.Button5.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.Button5, "Fenster schließen und zur" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "großen Ansicht wechseln")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "84.ico")
        Me.ImageList1.Images.SetKeyName(1, "38.ico")
        Me.ImageList1.Images.SetKeyName(2, "210_16x16.ico")
        Me.ImageList1.Images.SetKeyName(3, "2_16x16.gif")
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.ImageKey = "2_16x16.gif"
        Me.Button4.ImageList = Me.ImageList1
        Me.Button4.Location = New System.Drawing.Point(3, 91)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(24, 24)
        Me.Button4.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.Button4, "Neu")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "+ %"
        Me.Label1.UseWaitCursor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.ImageKey = "84.ico"
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(123, 77)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(24, 24)
        Me.Button3.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.Button3, "Bruttobetrag kopieren")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.ImageKey = "84.ico"
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(123, 42)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(24, 24)
        Me.Button2.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.Button2, "Mehrwertsteueranteil kopieren")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'brutto
        '
        Me.brutto.Location = New System.Drawing.Point(41, 79)
        Me.brutto.Name = "brutto"
        Me.brutto.Size = New System.Drawing.Size(80, 20)
        Me.brutto.TabIndex = 18
        Me.brutto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.brutto, "Bruttobetrag bzw." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "versteuerter Betrag")
        '
        'mwstanteil
        '
        Me.mwstanteil.BackColor = System.Drawing.SystemColors.Window
        Me.mwstanteil.ForeColor = System.Drawing.Color.Red
        Me.mwstanteil.Location = New System.Drawing.Point(41, 44)
        Me.mwstanteil.Name = "mwstanteil"
        Me.mwstanteil.ReadOnly = True
        Me.mwstanteil.Size = New System.Drawing.Size(80, 20)
        Me.mwstanteil.TabIndex = 17
        Me.mwstanteil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.mwstanteil, "Mehrwertsteueranteil")
        '
        'netto
        '
        Me.netto.Location = New System.Drawing.Point(41, 9)
        Me.netto.Name = "netto"
        Me.netto.Size = New System.Drawing.Size(80, 20)
        Me.netto.TabIndex = 16
        Me.netto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.netto, "Nettobetrag")
        '
        'x
        '
        Me.x.FormattingEnabled = True
        Me.x.Items.AddRange(New Object() {"19", "7"})
        Me.x.Location = New System.Drawing.Point(3, 44)
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(38, 21)
        Me.x.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.x, "Mehrwertsteuer in Prozent")
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.ImageKey = "84.ico"
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(123, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 24)
        Me.Button1.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.Button1, "Nettobetrag kopieren")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(63, 121)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox1.TabIndex = 13
        Me.CheckBox1.Text = "Vordergrund"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "Setzen Sie hier ein Häkchen, wenn das Fenster" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "immer im Vordergrund bleiben soll.")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'frmKleines
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(150, 145)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.brutto)
        Me.Controls.Add(Me.mwstanteil)
        Me.Controls.Add(Me.netto)
        Me.Controls.Add(Me.x)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(156, 169)
        Me.Name = "frmKleines"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MwSt. 2013"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents brutto As System.Windows.Forms.TextBox
    Friend WithEvents mwstanteil As System.Windows.Forms.TextBox
    Friend WithEvents netto As System.Windows.Forms.TextBox
    Friend WithEvents x As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
