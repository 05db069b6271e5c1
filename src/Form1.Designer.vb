<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits DevComponents.DotNetBar.Metro.MetroForm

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
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.MaskedTextBox1 = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MwSt2014ÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem19 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem21 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem22 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem23 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem24 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem26 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem27 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem28 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem20 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem17 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem()
        Me.SwitchButton1 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.gp_Netto = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.netto = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.gp_Steuer = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.mwstsatz = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.mwstanteil = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.gp_Brutto = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.brutto = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.LinkLabel2 = New DevComponents.DotNetBar.LabelX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gp_Netto.SuspendLayout()
        Me.gp_Steuer.SuspendLayout()
        Me.gp_Brutto.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.ButtonX1)
        Me.Panel1.Controls.Add(Me.MaskedTextBox1)
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(5, 211)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(384, 34)
        Me.Panel1.TabIndex = 21
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlackWithAlpha
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(207, 4)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(162, 25)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX1.TabIndex = 32
        Me.ButtonX1.Text = "Programm freischalten!"
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox1.BackgroundStyle.Class = "TextBoxBorder"
        Me.MaskedTextBox1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaskedTextBox1.ButtonClear.Visible = True
        Me.MaskedTextBox1.DisabledBackColor = System.Drawing.Color.White
        Me.MaskedTextBox1.FocusHighlightEnabled = True
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox1.ForeColor = System.Drawing.Color.Black
        Me.MaskedTextBox1.Location = New System.Drawing.Point(8, 4)
        Me.MaskedTextBox1.Mask = ">CCCCC-CCCCC-CCCCC-CCCCC"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(193, 25)
        Me.MaskedTextBox1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.MaskedTextBox1.TabIndex = 31
        Me.MaskedTextBox1.Text = ""
        Me.MaskedTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.ImageList1.Images.SetKeyName(5, "FontAwesome_f015_32.png")
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(5, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 47)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Bitte nach Ihrer Eingabe die Enter-Taste drücken, um das Ergebnis zu erhalten."
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(5, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 35)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Geben Sie hier den Bruttowert ein, um den Nettowert zu ermitteln."
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel3.Location = New System.Drawing.Point(23, 40)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(70, 14)
        Me.LinkLabel3.TabIndex = 15
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Bearbeiten..."
        Me.ToolTip1.SetToolTip(Me.LinkLabel3, "Klicken Sie hier um einen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "weiteren MwSt.-Satz zu " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "speichern.")
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(16, 76)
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
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(154, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 28)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "%"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(2, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Mehrwertsteuer:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.ForeColor = System.Drawing.Color.Black
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(154, 50)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 13
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Taschenrechner" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In den Einstellungen können Sie zwischen d" &
        "em " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "integrierten oder dem Windows Rechner wählen.")
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.ForeColor = System.Drawing.Color.Black
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(152, 51)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Taschenrechner" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In den Einstellungen können Sie zwischen d" &
        "em " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "integrierten oder dem Windows Rechner wählen.")
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "MwSt. 2018"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MwSt2014ÖffnenToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(182, 48)
        '
        'MwSt2014ÖffnenToolStripMenuItem
        '
        Me.MwSt2014ÖffnenToolStripMenuItem.Image = CType(resources.GetObject("MwSt2014ÖffnenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MwSt2014ÖffnenToolStripMenuItem.Name = "MwSt2014ÖffnenToolStripMenuItem"
        Me.MwSt2014ÖffnenToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.MwSt2014ÖffnenToolStripMenuItem.Text = "MwSt. 2018 öffnen..."
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Image = CType(resources.GetObject("BeendenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(199, Byte), Integer)))
        '
        'Bar1
        '
        Me.Bar1.AccessibleDescription = "DotNetBar Bar (Bar1)"
        Me.Bar1.AccessibleName = "DotNetBar Bar"
        Me.Bar1.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.Bar1.AntiAlias = True
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.FadeEffect = True
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.NotchedLines
        Me.Bar1.IsMaximized = False
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1, Me.ButtonItem2, Me.ButtonItem6, Me.ButtonItem11, Me.ButtonItem12, Me.ButtonItem13, Me.ButtonItem19, Me.ButtonItem14, Me.ButtonItem15, Me.ButtonItem16, Me.ButtonItem17, Me.ButtonItem18})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(613, 43)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Bar1.TabIndex = 25
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.Image = CType(resources.GetObject("ButtonItem1.Image"), System.Drawing.Image)
        Me.ButtonItem1.KeyTips = "STRG + N"
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlN)
        Me.ButtonItem1.SymbolColor = System.Drawing.Color.Sienna
        Me.ButtonItem1.Text = "ButtonItem1"
        Me.ButtonItem1.Tooltip = "Neu"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.AutoExpandOnClick = True
        Me.ButtonItem2.BeginGroup = True
        Me.ButtonItem2.Image = CType(resources.GetObject("ButtonItem2.Image"), System.Drawing.Image)
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem3, Me.ButtonItem4, Me.ButtonItem5})
        Me.ButtonItem2.Text = "ButtonItem2"
        Me.ButtonItem2.Tooltip = "Speichern"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.Image = CType(resources.GetObject("ButtonItem3.Image"), System.Drawing.Image)
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "&MwSt.-Prozent speichern"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.BeginGroup = True
        Me.ButtonItem4.Image = CType(resources.GetObject("ButtonItem4.Image"), System.Drawing.Image)
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "&Fensterposition speichern"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.Image = CType(resources.GetObject("ButtonItem5.Image"), System.Drawing.Image)
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "Fenster &zentrieren und Position speichern"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.AutoExpandOnClick = True
        Me.ButtonItem6.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem6.Image = CType(resources.GetObject("ButtonItem6.Image"), System.Drawing.Image)
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem7, Me.ButtonItem8, Me.ButtonItem9, Me.ButtonItem10})
        Me.ButtonItem6.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonItem6.Tooltip = "Kopieren"
        '
        'ButtonItem7
        '
        Me.ButtonItem7.Image = CType(resources.GetObject("ButtonItem7.Image"), System.Drawing.Image)
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem7.Text = "&Nettowert kopieren"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.Image = CType(resources.GetObject("ButtonItem8.Image"), System.Drawing.Image)
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem8.Text = "&MwSt.-Anteil kopieren"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.Image = CType(resources.GetObject("ButtonItem9.Image"), System.Drawing.Image)
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem9.Text = "&Bruttowert kopieren"
        '
        'ButtonItem10
        '
        Me.ButtonItem10.BeginGroup = True
        Me.ButtonItem10.Image = CType(resources.GetObject("ButtonItem10.Image"), System.Drawing.Image)
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem10.Text = "&Alles kopieren"
        '
        'ButtonItem11
        '
        Me.ButtonItem11.BeginGroup = True
        Me.ButtonItem11.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem11.Image = CType(resources.GetObject("ButtonItem11.Image"), System.Drawing.Image)
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.SymbolColor = System.Drawing.Color.Teal
        Me.ButtonItem11.Text = "Ansicht"
        Me.ButtonItem11.Tooltip = "Ansicht wechseln"
        '
        'ButtonItem12
        '
        Me.ButtonItem12.BeginGroup = True
        Me.ButtonItem12.Image = CType(resources.GetObject("ButtonItem12.Image"), System.Drawing.Image)
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.SymbolColor = System.Drawing.Color.Green
        Me.ButtonItem12.Text = "ButtonItem12"
        Me.ButtonItem12.Tooltip = "Information"
        '
        'ButtonItem13
        '
        Me.ButtonItem13.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem13.Image = CType(resources.GetObject("ButtonItem13.Image"), System.Drawing.Image)
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Tooltip = "Online-Hilfe"
        '
        'ButtonItem19
        '
        Me.ButtonItem19.AutoExpandOnClick = True
        Me.ButtonItem19.Image = CType(resources.GetObject("ButtonItem19.Image"), System.Drawing.Image)
        Me.ButtonItem19.Name = "ButtonItem19"
        Me.ButtonItem19.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem21, Me.ButtonItem22, Me.ButtonItem23, Me.ButtonItem24, Me.ButtonItem26, Me.ButtonItem27, Me.ButtonItem28})
        Me.ButtonItem19.SymbolColor = System.Drawing.Color.Blue
        Me.ButtonItem19.Text = "ButtonItem19"
        '
        'ButtonItem21
        '
        Me.ButtonItem21.Image = CType(resources.GetObject("ButtonItem21.Image"), System.Drawing.Image)
        Me.ButtonItem21.Name = "ButtonItem21"
        Me.ButtonItem21.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonItem21.Text = "&Homepage"
        '
        'ButtonItem22
        '
        Me.ButtonItem22.BeginGroup = True
        Me.ButtonItem22.Image = CType(resources.GetObject("ButtonItem22.Image"), System.Drawing.Image)
        Me.ButtonItem22.Name = "ButtonItem22"
        Me.ButtonItem22.Text = "Finde uns bei &Facebook"
        '
        'ButtonItem23
        '
        Me.ButtonItem23.Image = CType(resources.GetObject("ButtonItem23.Image"), System.Drawing.Image)
        Me.ButtonItem23.Name = "ButtonItem23"
        Me.ButtonItem23.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonItem23.Text = "<b>MwSt. 2018</b> auf &Google+"
        '
        'ButtonItem24
        '
        Me.ButtonItem24.BeginGroup = True
        Me.ButtonItem24.Image = CType(resources.GetObject("ButtonItem24.Image"), System.Drawing.Image)
        Me.ButtonItem24.Name = "ButtonItem24"
        Me.ButtonItem24.SymbolColor = System.Drawing.Color.Gold
        Me.ButtonItem24.Text = "&Bewerten Sie unser Programm"
        '
        'ButtonItem26
        '
        Me.ButtonItem26.Image = CType(resources.GetObject("ButtonItem26.Image"), System.Drawing.Image)
        Me.ButtonItem26.Name = "ButtonItem26"
        Me.ButtonItem26.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem26.Text = "F&orum"
        '
        'ButtonItem27
        '
        Me.ButtonItem27.BeginGroup = True
        Me.ButtonItem27.Image = CType(resources.GetObject("ButtonItem27.Image"), System.Drawing.Image)
        Me.ButtonItem27.Name = "ButtonItem27"
        Me.ButtonItem27.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonItem27.Text = "Unser Online-&Shop"
        '
        'ButtonItem28
        '
        Me.ButtonItem28.BeginGroup = True
        Me.ButtonItem28.Image = CType(resources.GetObject("ButtonItem28.Image"), System.Drawing.Image)
        Me.ButtonItem28.Name = "ButtonItem28"
        Me.ButtonItem28.SymbolColor = System.Drawing.Color.Red
        Me.ButtonItem28.Text = "Spende für <b>MwSt. 201&7</b>"
        '
        'ButtonItem14
        '
        Me.ButtonItem14.BeginGroup = True
        Me.ButtonItem14.Image = CType(resources.GetObject("ButtonItem14.Image"), System.Drawing.Image)
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem20})
        Me.ButtonItem14.SymbolColor = System.Drawing.Color.Green
        Me.ButtonItem14.Text = "ButtonItem14"
        Me.ButtonItem14.Tooltip = "Online-Update"
        '
        'ButtonItem20
        '
        Me.ButtonItem20.Checked = True
        Me.ButtonItem20.Name = "ButtonItem20"
        Me.ButtonItem20.Text = "&Automatisch auf Updates prüfen"
        '
        'ButtonItem15
        '
        Me.ButtonItem15.Image = CType(resources.GetObject("ButtonItem15.Image"), System.Drawing.Image)
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.NotificationMarkText = "1"
        Me.ButtonItem15.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonItem15.Text = "ButtonItem15"
        Me.ButtonItem15.Tooltip = "Einstellungen"
        '
        'ButtonItem16
        '
        Me.ButtonItem16.BeginGroup = True
        Me.ButtonItem16.Image = CType(resources.GetObject("ButtonItem16.Image"), System.Drawing.Image)
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.Text = "ButtonItem16"
        Me.ButtonItem16.Tooltip = "Besuchen Sie uns bei Facebook"
        '
        'ButtonItem17
        '
        Me.ButtonItem17.Image = CType(resources.GetObject("ButtonItem17.Image"), System.Drawing.Image)
        Me.ButtonItem17.Name = "ButtonItem17"
        Me.ButtonItem17.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonItem17.Text = "ButtonItem17"
        Me.ButtonItem17.Tooltip = "Besuchen Sie uns bei Google+"
        '
        'ButtonItem18
        '
        Me.ButtonItem18.BeginGroup = True
        Me.ButtonItem18.Image = CType(resources.GetObject("ButtonItem18.Image"), System.Drawing.Image)
        Me.ButtonItem18.Name = "ButtonItem18"
        Me.ButtonItem18.SymbolColor = System.Drawing.Color.Red
        Me.ButtonItem18.Text = "ButtonItem18"
        Me.ButtonItem18.Tooltip = "Beenden"
        '
        'SwitchButton1
        '
        Me.SwitchButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SwitchButton1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton1.ForeColor = System.Drawing.Color.Black
        Me.SwitchButton1.Location = New System.Drawing.Point(553, 215)
        Me.SwitchButton1.Name = "SwitchButton1"
        Me.SwitchButton1.OffText = "Aus"
        Me.SwitchButton1.OnText = "Ein"
        Me.SwitchButton1.ReadOnlyMarkerColor = System.Drawing.Color.Lime
        Me.SwitchButton1.Size = New System.Drawing.Size(54, 26)
        Me.SwitchButton1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.SwitchButton1.TabIndex = 26
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(463, 220)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(84, 17)
        Me.LabelX1.TabIndex = 27
        Me.LabelX1.Text = "Vordergrund"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'gp_Netto
        '
        Me.gp_Netto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gp_Netto.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gp_Netto.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.gp_Netto.Controls.Add(Me.netto)
        Me.gp_Netto.Controls.Add(Me.PictureBox2)
        Me.gp_Netto.Controls.Add(Me.Label3)
        Me.gp_Netto.Controls.Add(Me.Label2)
        Me.gp_Netto.DisabledBackColor = System.Drawing.Color.Empty
        Me.gp_Netto.Location = New System.Drawing.Point(5, 46)
        Me.gp_Netto.Name = "gp_Netto"
        Me.gp_Netto.Size = New System.Drawing.Size(194, 159)
        '
        '
        '
        Me.gp_Netto.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.gp_Netto.Style.BackColorGradientAngle = 90
        Me.gp_Netto.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.gp_Netto.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gp_Netto.Style.BorderBottomWidth = 1
        Me.gp_Netto.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.gp_Netto.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gp_Netto.Style.BorderLeftWidth = 1
        Me.gp_Netto.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gp_Netto.Style.BorderRightWidth = 1
        Me.gp_Netto.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gp_Netto.Style.BorderTopWidth = 1
        Me.gp_Netto.Style.CornerDiameter = 4
        Me.gp_Netto.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.gp_Netto.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.gp_Netto.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.gp_Netto.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.gp_Netto.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.gp_Netto.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.gp_Netto.TabIndex = 28
        Me.gp_Netto.Text = "Netto"
        '
        'netto
        '
        Me.netto.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.netto.Border.Class = "TextBoxBorder"
        Me.netto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.netto.DisabledBackColor = System.Drawing.Color.White
        Me.netto.FocusHighlightEnabled = True
        Me.netto.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netto.ForeColor = System.Drawing.Color.Black
        Me.netto.Location = New System.Drawing.Point(5, 49)
        Me.netto.Name = "netto"
        Me.netto.Size = New System.Drawing.Size(145, 35)
        Me.netto.TabIndex = 5
        Me.netto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 47)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Bitte nach Ihrer Eingabe die Enter-Taste drücken, um das Ergebnis zu erhalten."
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 35)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Geben Sie hier den Nettowert ein, um den Bruttowert zu ermitteln."
        '
        'gp_Steuer
        '
        Me.gp_Steuer.AutoSize = True
        Me.gp_Steuer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gp_Steuer.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gp_Steuer.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.gp_Steuer.Controls.Add(Me.mwstsatz)
        Me.gp_Steuer.Controls.Add(Me.mwstanteil)
        Me.gp_Steuer.Controls.Add(Me.LinkLabel3)
        Me.gp_Steuer.Controls.Add(Me.Label6)
        Me.gp_Steuer.Controls.Add(Me.Label7)
        Me.gp_Steuer.Controls.Add(Me.Label8)
        Me.gp_Steuer.DisabledBackColor = System.Drawing.Color.Empty
        Me.gp_Steuer.Location = New System.Drawing.Point(209, 46)
        Me.gp_Steuer.Name = "gp_Steuer"
        Me.gp_Steuer.Size = New System.Drawing.Size(194, 159)
        '
        '
        '
        Me.gp_Steuer.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.gp_Steuer.Style.BackColorGradientAngle = 90
        Me.gp_Steuer.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.gp_Steuer.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gp_Steuer.Style.BorderBottomWidth = 1
        Me.gp_Steuer.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.gp_Steuer.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gp_Steuer.Style.BorderLeftWidth = 1
        Me.gp_Steuer.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gp_Steuer.Style.BorderRightWidth = 1
        Me.gp_Steuer.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gp_Steuer.Style.BorderTopWidth = 1
        Me.gp_Steuer.Style.CornerDiameter = 4
        Me.gp_Steuer.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.gp_Steuer.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.gp_Steuer.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.gp_Steuer.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.gp_Steuer.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.gp_Steuer.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.gp_Steuer.TabIndex = 29
        Me.gp_Steuer.Text = "<b>Steuer</b>"
        '
        'x
        '
        Me.mwstsatz.DisplayMember = "Text"
        Me.mwstsatz.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.mwstsatz.FocusHighlightEnabled = True
        Me.mwstsatz.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mwstsatz.ForeColor = System.Drawing.Color.Black
        Me.mwstsatz.FormattingEnabled = True
        Me.mwstsatz.ItemHeight = 29
        Me.mwstsatz.Location = New System.Drawing.Point(94, 19)
        Me.mwstsatz.Name = "mwstsatz"
        Me.mwstsatz.Size = New System.Drawing.Size(58, 35)
        Me.mwstsatz.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.mwstsatz.TabIndex = 16
        '
        'mwstanteil
        '
        Me.mwstanteil.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.mwstanteil.Border.Class = "TextBoxBorder"
        Me.mwstanteil.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.mwstanteil.DisabledBackColor = System.Drawing.Color.White
        Me.mwstanteil.FocusHighlightEnabled = True
        Me.mwstanteil.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mwstanteil.ForeColor = System.Drawing.Color.Black
        Me.mwstanteil.Location = New System.Drawing.Point(11, 95)
        Me.mwstanteil.Name = "mwstanteil"
        Me.mwstanteil.ReadOnly = True
        Me.mwstanteil.Size = New System.Drawing.Size(162, 35)
        Me.mwstanteil.TabIndex = 14
        Me.mwstanteil.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gp_Brutto
        '
        Me.gp_Brutto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gp_Brutto.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gp_Brutto.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.gp_Brutto.Controls.Add(Me.brutto)
        Me.gp_Brutto.Controls.Add(Me.PictureBox3)
        Me.gp_Brutto.Controls.Add(Me.Label5)
        Me.gp_Brutto.Controls.Add(Me.Label4)
        Me.gp_Brutto.DisabledBackColor = System.Drawing.Color.Empty
        Me.gp_Brutto.Location = New System.Drawing.Point(413, 46)
        Me.gp_Brutto.Name = "gp_Brutto"
        Me.gp_Brutto.Size = New System.Drawing.Size(194, 159)
        '
        '
        '
        Me.gp_Brutto.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.gp_Brutto.Style.BackColorGradientAngle = 90
        Me.gp_Brutto.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.gp_Brutto.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gp_Brutto.Style.BorderBottomWidth = 1
        Me.gp_Brutto.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.gp_Brutto.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gp_Brutto.Style.BorderLeftWidth = 1
        Me.gp_Brutto.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gp_Brutto.Style.BorderRightWidth = 1
        Me.gp_Brutto.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.gp_Brutto.Style.BorderTopWidth = 1
        Me.gp_Brutto.Style.CornerDiameter = 4
        Me.gp_Brutto.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.gp_Brutto.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.gp_Brutto.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.gp_Brutto.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.gp_Brutto.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.gp_Brutto.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.gp_Brutto.TabIndex = 4
        Me.gp_Brutto.Text = "Brutto"
        '
        'brutto
        '
        Me.brutto.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.brutto.Border.Class = "TextBoxBorder"
        Me.brutto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.brutto.DisabledBackColor = System.Drawing.Color.White
        Me.brutto.FocusHighlightEnabled = True
        Me.brutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.brutto.ForeColor = System.Drawing.Color.Black
        Me.brutto.Location = New System.Drawing.Point(8, 49)
        Me.brutto.Name = "brutto"
        Me.brutto.Size = New System.Drawing.Size(145, 35)
        Me.brutto.TabIndex = 6
        Me.brutto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SuperTooltip1
        '
        '
        '
        '
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.VistaToolTip)
        Me.SuperTooltip1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel2.Image = CType(resources.GetObject("LinkLabel2.Image"), System.Drawing.Image)
        Me.LinkLabel2.Location = New System.Drawing.Point(5, 206)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(194, 41)
        Me.LinkLabel2.TabIndex = 30
        Me.LinkLabel2.Text = "Alle Funktionen dieser Software kostenlos freischalten..."
        Me.LinkLabel2.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LinkLabel2.WordWrap = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.ForeColor = System.Drawing.Color.Black
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(5, 209)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(194, 38)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.ForeColor = System.Drawing.Color.Black
        Me.LabelX2.Image = CType(resources.GetObject("LabelX2.Image"), System.Drawing.Image)
        Me.LabelX2.Location = New System.Drawing.Point(241, 211)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(131, 34)
        Me.LabelX2.TabIndex = 32
        Me.LabelX2.Text = "www.vendor.example"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(613, 246)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.gp_Brutto)
        Me.Controls.Add(Me.gp_Steuer)
        Me.Controls.Add(Me.gp_Netto)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.SwitchButton1)
        Me.Controls.Add(Me.Bar1)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MwSt. 2018   -   FREEWARE"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gp_Netto.ResumeLayout(False)
        Me.gp_Netto.PerformLayout()
        Me.gp_Steuer.ResumeLayout(False)
        Me.gp_Steuer.PerformLayout()
        Me.gp_Brutto.ResumeLayout(False)
        Me.gp_Brutto.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MwSt2014ÖffnenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem14 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem17 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem18 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem19 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem20 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem21 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem22 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem23 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem24 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem26 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem27 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem28 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SwitchButton1 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents gp_Netto As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents gp_Steuer As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents gp_Brutto As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MaskedTextBox1 As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents netto As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents brutto As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents mwstanteil As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents mwstsatz As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX

End Class
