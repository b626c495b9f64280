Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mot de passe déjà enregistré : même état qu'après Dlg_NewPass.
        If System.IO.File.Exists(CheminMDP) Then
            DéfinirMotDePasseToolStripMenuItem.Enabled = False
            LbLInfoMDP.Text = "Il s'agit du mot de passe défini lors de la première utilisation."
            LbLInfoMDP.ForeColor = System.Drawing.SystemColors.ControlText
            TxTmdpIA.Enabled = True
        End If
    End Sub

    Private Sub DéfinirMotDePasseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DéfinirMotDePasseToolStripMenuItem.Click
        Dlg_NewPass.ShowDialog(Me)
    End Sub

End Class
