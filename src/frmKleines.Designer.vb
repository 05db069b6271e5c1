<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKleines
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKleines))
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.SwitchButton1 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.netto = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.mwstanteil = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.brutto = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.mwstsatz = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.SuspendLayout()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(34, 65)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(16, 13)
        Me.LinkLabel1.TabIndex = 24
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "..."
        Me.ToolTip1.SetToolTip(Me.LinkLabel1, "MwSt.-Sätze bearbeiten")
        Me.LinkLabel1.UseWaitCursor = True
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "+ %"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(133, 4)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(22, 21)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.ButtonX1.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX1.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.ButtonX1, "Netto kopieren")
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Image = CType(resources.GetObject("ButtonX2.Image"), System.Drawing.Image)
        Me.ButtonX2.Location = New System.Drawing.Point(133, 40)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(22, 21)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.ButtonX2.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.ButtonX2, "MwSt.-Anteil kopieren")
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Image = CType(resources.GetObject("ButtonX3.Image"), System.Drawing.Image)
        Me.ButtonX3.Location = New System.Drawing.Point(133, 76)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(22, 21)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.ButtonX3.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.ButtonX3, "Brutto kopieren")
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.HoverImage = CType(resources.GetObject("ButtonX4.HoverImage"), System.Drawing.Image)
        Me.ButtonX4.Image = CType(resources.GetObject("ButtonX4.Image"), System.Drawing.Image)
        Me.ButtonX4.Location = New System.Drawing.Point(5, 92)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(22, 21)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.ButtonX4.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.ButtonX4, "Alle Felder leeren")
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX5.HoverImage = CType(resources.GetObject("ButtonX5.HoverImage"), System.Drawing.Image)
        Me.ButtonX5.Image = CType(resources.GetObject("ButtonX5.Image"), System.Drawing.Image)
        Me.ButtonX5.Location = New System.Drawing.Point(5, 119)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(22, 21)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManager
        Me.ButtonX5.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.ButtonX5, "Zurück zur großen Ansicht")
        '
        'SwitchButton1
        '
        '
        '
        '
        Me.SwitchButton1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SwitchButton1.Location = New System.Drawing.Point(101, 119)
        Me.SwitchButton1.Name = "SwitchButton1"
        Me.SwitchButton1.OffText = "Aus"
        Me.SwitchButton1.OnText = "An"
        Me.SwitchButton1.Size = New System.Drawing.Size(54, 22)
        Me.SwitchButton1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.SwitchButton1.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.SwitchButton1, "Dieses Fenster im " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vordergrund halten " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(an/aus)")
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
        Me.netto.ForeColor = System.Drawing.Color.Black
        Me.netto.Location = New System.Drawing.Point(52, 6)
        Me.netto.Name = "netto"
        Me.netto.PreventEnterBeep = True
        Me.netto.Size = New System.Drawing.Size(78, 20)
        Me.netto.TabIndex = 33
        Me.netto.WatermarkText = "Netto"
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
        Me.mwstanteil.FocusHighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.mwstanteil.FocusHighlightEnabled = True
        Me.mwstanteil.ForeColor = System.Drawing.Color.Black
        Me.mwstanteil.Location = New System.Drawing.Point(52, 42)
        Me.mwstanteil.Name = "mwstanteil"
        Me.mwstanteil.PreventEnterBeep = True
        Me.mwstanteil.ReadOnly = True
        Me.mwstanteil.Size = New System.Drawing.Size(78, 20)
        Me.mwstanteil.TabIndex = 34
        Me.mwstanteil.WatermarkText = "Steuer"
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
        Me.brutto.ForeColor = System.Drawing.Color.Black
        Me.brutto.Location = New System.Drawing.Point(52, 78)
        Me.brutto.Name = "brutto"
        Me.brutto.PreventEnterBeep = True
        Me.brutto.Size = New System.Drawing.Size(78, 20)
        Me.brutto.TabIndex = 35
        Me.brutto.WatermarkText = "Brutto"
        '
        'x
        '
        Me.mwstsatz.DisplayMember = "Text"
        Me.mwstsatz.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.mwstsatz.ForeColor = System.Drawing.Color.Black
        Me.mwstsatz.FormattingEnabled = True
        Me.mwstsatz.ItemHeight = 14
        Me.mwstsatz.Location = New System.Drawing.Point(5, 42)
        Me.mwstsatz.Name = "mwstsatz"
        Me.mwstsatz.Size = New System.Drawing.Size(45, 20)
        Me.mwstsatz.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.mwstsatz.TabIndex = 36
        '
        'frmKleines
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(157, 145)
        Me.Controls.Add(Me.SwitchButton1)
        Me.Controls.Add(Me.ButtonX5)
        Me.Controls.Add(Me.ButtonX4)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.mwstsatz)
        Me.Controls.Add(Me.brutto)
        Me.Controls.Add(Me.mwstanteil)
        Me.Controls.Add(Me.netto)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(156, 169)
        Me.Name = "frmKleines"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MwSt. 2018"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents netto As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents mwstanteil As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents brutto As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents mwstsatz As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SwitchButton1 As DevComponents.DotNetBar.Controls.SwitchButton
End Class
