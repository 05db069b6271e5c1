<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDownloader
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDownloader))
        Me.Button2 = New DevComponents.DotNetBar.ButtonX()
        Me.Button1 = New DevComponents.DotNetBar.ButtonX()
        Me.ProgressBar1 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.CheckPfad = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckClose = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Button3 = New DevComponents.DotNetBar.ButtonX()
        Me.txtLocalFile = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblDownloadURL = New System.Windows.Forms.Label()
        Me.lblProgress = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button4 = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(191, 175)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(129, 32)
        Me.Button2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Button2.SymbolColor = System.Drawing.Color.Gray
        Me.Button2.SymbolSize = 16.0!
        Me.Button2.TabIndex = 57
        Me.Button2.Text = "&Installieren"
        '
        'Button1
        '
        Me.Button1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(326, 175)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(143, 32)
        Me.Button1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Button1.SymbolColor = System.Drawing.Color.Lime
        Me.Button1.TabIndex = 56
        Me.Button1.Text = "&Download starten"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ProgressBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Black
        Me.ProgressBar1.Location = New System.Drawing.Point(5, 134)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(464, 19)
        Me.ProgressBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ProgressBar1.TabIndex = 55
        Me.ProgressBar1.Text = "%"
        Me.ProgressBar1.Visible = False
        '
        'CheckPfad
        '
        Me.CheckPfad.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckPfad.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckPfad.ForeColor = System.Drawing.Color.Black
        Me.CheckPfad.Location = New System.Drawing.Point(343, 101)
        Me.CheckPfad.Name = "CheckPfad"
        Me.CheckPfad.Size = New System.Drawing.Size(100, 18)
        Me.CheckPfad.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.CheckPfad.TabIndex = 54
        Me.CheckPfad.Text = "Pfad speichern"
        '
        'CheckClose
        '
        Me.CheckClose.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckClose.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckClose.ForeColor = System.Drawing.Color.Black
        Me.CheckClose.Location = New System.Drawing.Point(108, 101)
        Me.CheckClose.Name = "CheckClose"
        Me.CheckClose.Size = New System.Drawing.Size(229, 18)
        Me.CheckClose.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.CheckClose.TabIndex = 53
        Me.CheckClose.Text = "Fenster nach dem Download schließen"
        '
        'Button3
        '
        Me.Button3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Button3.Location = New System.Drawing.Point(441, 73)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 22)
        Me.Button3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Button3.TabIndex = 52
        Me.Button3.Text = ". . ."
        '
        'txtLocalFile
        '
        Me.txtLocalFile.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtLocalFile.Border.Class = "TextBoxBorder"
        Me.txtLocalFile.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtLocalFile.DisabledBackColor = System.Drawing.Color.White
        Me.txtLocalFile.ForeColor = System.Drawing.Color.Black
        Me.txtLocalFile.Location = New System.Drawing.Point(5, 75)
        Me.txtLocalFile.Name = "txtLocalFile"
        Me.txtLocalFile.PreventEnterBeep = True
        Me.txtLocalFile.Size = New System.Drawing.Size(429, 20)
        Me.txtLocalFile.TabIndex = 51
        '
        'lblDownloadURL
        '
        Me.lblDownloadURL.AutoSize = True
        Me.lblDownloadURL.BackColor = System.Drawing.Color.Transparent
        Me.lblDownloadURL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDownloadURL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownloadURL.ForeColor = System.Drawing.Color.Black
        Me.lblDownloadURL.Location = New System.Drawing.Point(3, 26)
        Me.lblDownloadURL.Name = "lblDownloadURL"
        Me.lblDownloadURL.Size = New System.Drawing.Size(24, 13)
        Me.lblDownloadURL.TabIndex = 50
        Me.lblDownloadURL.Text = "n/v"
        '
        'lblProgress
        '
        Me.lblProgress.AutoSize = True
        Me.lblProgress.BackColor = System.Drawing.Color.Transparent
        Me.lblProgress.ForeColor = System.Drawing.Color.Black
        Me.lblProgress.Location = New System.Drawing.Point(6, 155)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(21, 13)
        Me.lblProgress.TabIndex = 49
        Me.lblProgress.Text = "0%"
        Me.lblProgress.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(2, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Speichern unter:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(3, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 13)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "Download-Datei (URL):"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'Button4
        '
        Me.Button4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(5, 175)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(129, 32)
        Me.Button4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Button4.SymbolColor = System.Drawing.Color.Red
        Me.Button4.SymbolSize = 16.0!
        Me.Button4.TabIndex = 58
        Me.Button4.Text = "&Schließen"
        '
        'frmDownloader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(477, 214)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.CheckPfad)
        Me.Controls.Add(Me.CheckClose)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.txtLocalFile)
        Me.Controls.Add(Me.lblDownloadURL)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDownloader"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update Downloader"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ProgressBar1 As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents CheckPfad As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckClose As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Button3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtLocalFile As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblDownloadURL As Label
    Friend WithEvents lblProgress As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents ToolTip1 As ToolTip
End Class
