<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpt1
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOpt1))
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.Button1 = New DevComponents.DotNetBar.ButtonX()
        Me.TextBox1 = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.btnFirst = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "207.ico")
        Me.ImageList2.Images.SetKeyName(1, "203_16x16.ico")
        Me.ImageList2.Images.SetKeyName(2, "205_16x16.ico")
        Me.ImageList2.Images.SetKeyName(3, "214_16x16.ico")
        Me.ImageList2.Images.SetKeyName(4, "215_16x16.ico")
        Me.ImageList2.Images.SetKeyName(5, "222_16x16.ico")
        Me.ImageList2.Images.SetKeyName(6, "223_16x16.ico")
        Me.ImageList2.Images.SetKeyName(7, "5_16x161.gif")
        Me.ImageList2.Images.SetKeyName(8, "24_16x16.gif")
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Image = CType(resources.GetObject("ButtonX2.Image"), System.Drawing.Image)
        Me.ButtonX2.Location = New System.Drawing.Point(174, 177)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(94, 27)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX2.TabIndex = 12
        Me.ButtonX2.Text = "&Schließen"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(152, 98)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(116, 39)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX1.TabIndex = 11
        Me.ButtonX1.Text = "&Löschen"
        '
        'Button1
        '
        Me.Button1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Button1.Enabled = False
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(152, 53)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 39)
        Me.Button1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "&Übernehmen"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBox1.BackgroundStyle.Class = "TextBoxBorder"
        Me.TextBox1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBox1.ButtonClear.Symbol = ChrW(&HF00D)
        Me.TextBox1.ButtonClear.SymbolColor = System.Drawing.Color.IndianRed
        Me.TextBox1.ButtonClear.Visible = True
        Me.TextBox1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBox1.FocusHighlightEnabled = True
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(12, 53)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(133, 25)
        Me.TextBox1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.Text = ""
        Me.TextBox1.WatermarkColor = System.Drawing.Color.DarkGray
        Me.TextBox1.WatermarkText = "MwSt. in Prozent"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ListBox1.ForeColor = System.Drawing.Color.Black
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(12, 84)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBox1.Size = New System.Drawing.Size(133, 95)
        Me.ListBox1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ListBox1, "Die MwSt.-Sätze")
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(254, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Hier können Sie die MwSt.-Sätze bearbeiten, welche dann im Auswahlfeld erscheinen" & _
    "."
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.ButtonX3.Location = New System.Drawing.Point(114, 180)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(31, 24)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX3.Symbol = ChrW(&HF061)
        Me.ButtonX3.SymbolSize = 10.0!
        Me.ButtonX3.TabIndex = 2
        Me.ButtonX3.Tooltip = "Ganz nach unten"
        '
        'btnFirst
        '
        Me.btnFirst.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnFirst.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnFirst.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.btnFirst.Location = New System.Drawing.Point(12, 180)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(31, 24)
        Me.btnFirst.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.btnFirst.Symbol = ChrW(&HF060)
        Me.btnFirst.SymbolSize = 10.0!
        Me.btnFirst.TabIndex = 3
        Me.btnFirst.Tooltip = "Ganz nach oben"
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX5.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.ButtonX5.Location = New System.Drawing.Point(46, 180)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(31, 24)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX5.Symbol = ChrW(&HF062)
        Me.ButtonX5.SymbolSize = 10.0!
        Me.ButtonX5.TabIndex = 4
        Me.ButtonX5.Tooltip = "Hoch"
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX6.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.ButtonX6.Location = New System.Drawing.Point(80, 180)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(31, 24)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonX6.Symbol = ChrW(&HF063)
        Me.ButtonX6.SymbolSize = 10.0!
        Me.ButtonX6.TabIndex = 5
        Me.ButtonX6.Tooltip = "Runter"
        '
        'frmOpt1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 209)
        Me.Controls.Add(Me.ButtonX6)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ButtonX5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnFirst)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonX3)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOpt1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Einstellungen"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents Button1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnFirst As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
End Class
