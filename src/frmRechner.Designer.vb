<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRechner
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
        Me.lblHinweis = New System.Windows.Forms.Label()
        Me.txtEingabe = New System.Windows.Forms.TextBox()
        Me.btnGleich = New System.Windows.Forms.Button()
        Me.lblErgebnis = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblHinweis
        '
        Me.lblHinweis.Location = New System.Drawing.Point(12, 9)
        Me.lblHinweis.Name = "lblHinweis"
        Me.lblHinweis.Size = New System.Drawing.Size(260, 17)
        Me.lblHinweis.TabIndex = 0
        Me.lblHinweis.Text = "Rechnung eingeben (z. B. 12,5*4+3) und Enter drücken:"
        '
        'txtEingabe
        '
        Me.txtEingabe.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEingabe.Location = New System.Drawing.Point(12, 29)
        Me.txtEingabe.Name = "txtEingabe"
        Me.txtEingabe.Size = New System.Drawing.Size(212, 26)
        Me.txtEingabe.TabIndex = 1
        Me.txtEingabe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnGleich
        '
        Me.btnGleich.Location = New System.Drawing.Point(230, 29)
        Me.btnGleich.Name = "btnGleich"
        Me.btnGleich.Size = New System.Drawing.Size(42, 26)
        Me.btnGleich.TabIndex = 2
        Me.btnGleich.Text = "="
        Me.btnGleich.UseVisualStyleBackColor = True
        '
        'lblErgebnis
        '
        Me.lblErgebnis.Location = New System.Drawing.Point(12, 62)
        Me.lblErgebnis.Name = "lblErgebnis"
        Me.lblErgebnis.Size = New System.Drawing.Size(260, 17)
        Me.lblErgebnis.TabIndex = 3
        Me.lblErgebnis.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmRechner
        '
        Me.AcceptButton = Me.btnGleich
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 88)
        Me.Controls.Add(Me.lblErgebnis)
        Me.Controls.Add(Me.btnGleich)
        Me.Controls.Add(Me.txtEingabe)
        Me.Controls.Add(Me.lblHinweis)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRechner"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Rechner"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHinweis As System.Windows.Forms.Label
    Friend WithEvents txtEingabe As System.Windows.Forms.TextBox
    Friend WithEvents btnGleich As System.Windows.Forms.Button
    Friend WithEvents lblErgebnis As System.Windows.Forms.Label
End Class
