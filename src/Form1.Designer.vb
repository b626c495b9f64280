<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DéfinirMotDePasseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LbLInfoMDP = New System.Windows.Forms.Label()
        Me.TxTmdpIA = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DéfinirMotDePasseToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(520, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DéfinirMotDePasseToolStripMenuItem
        '
        Me.DéfinirMotDePasseToolStripMenuItem.Name = "DéfinirMotDePasseToolStripMenuItem"
        Me.DéfinirMotDePasseToolStripMenuItem.Size = New System.Drawing.Size(160, 24)
        Me.DéfinirMotDePasseToolStripMenuItem.Text = "Définir mot de passe"
        '
        'LbLInfoMDP
        '
        Me.LbLInfoMDP.AutoSize = True
        Me.LbLInfoMDP.ForeColor = System.Drawing.Color.Red
        Me.LbLInfoMDP.Location = New System.Drawing.Point(12, 45)
        Me.LbLInfoMDP.Name = "LbLInfoMDP"
        Me.LbLInfoMDP.Size = New System.Drawing.Size(480, 17)
        Me.LbLInfoMDP.TabIndex = 1
        Me.LbLInfoMDP.Text = "Aucun mot de passe n'est encore défini : définissez-le depuis le menu."
        '
        'TxTmdpIA
        '
        Me.TxTmdpIA.Enabled = False
        Me.TxTmdpIA.Location = New System.Drawing.Point(15, 80)
        Me.TxTmdpIA.Name = "TxTmdpIA"
        Me.TxTmdpIA.Size = New System.Drawing.Size(198, 22)
        Me.TxTmdpIA.TabIndex = 2
        Me.TxTmdpIA.UseSystemPasswordChar = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 125)
        Me.Controls.Add(Me.TxTmdpIA)
        Me.Controls.Add(Me.LbLInfoMDP)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Administrateur USB"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DéfinirMotDePasseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LbLInfoMDP As System.Windows.Forms.Label
    Friend WithEvents TxTmdpIA As System.Windows.Forms.TextBox

End Class
