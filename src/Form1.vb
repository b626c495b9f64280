''' <summary>
''' When the window loads, it checks whether a password file exists at CheminMDP and, if so,
''' switches to the password-set state: the define menu item is disabled, the label text and colour
''' change, and TxTmdpIA is enabled.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the file's existence is checked here; its contents are not read.
        If System.IO.File.Exists(CheminMDP) Then MotDePasseDefini()
    End Sub

    ' État de la fenêtre une fois le mot de passe enregistré.
    Public Sub MotDePasseDefini()
        DéfinirMotDePasseToolStripMenuItem.Enabled = False
        LbLInfoMDP.Text = "Il s'agit du mot de passe défini lors de la première utilisation."
        LbLInfoMDP.ForeColor = System.Drawing.SystemColors.ControlText
        TxTmdpIA.Enabled = True
    End Sub

    Private Sub DéfinirMotDePasseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DéfinirMotDePasseToolStripMenuItem.Click
        Dlg_NewPass.ShowDialog(Me)
    End Sub

End Class
