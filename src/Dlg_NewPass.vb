' Dialog that takes a new password typed twice, saves it with EcrireMDP when both entries match
' and are non-empty, then calls Form1.MotDePasseDefini.
Imports System.Windows.Forms

Public Class Dlg_NewPass

    Public Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim texteret As String

        ' Two empty fields are refused: an empty password would protect nothing.
        If TxTmdp1.Text <> "" And TxTmdp1.Text = TxTmdp2.Text Then
            texteret = EcrireMDP(TxTmdp1.Text)
        Else
            MsgBox("Veuillez saisir deux mots de passe identiques SVP !")
            ' The dialog stays open so the user can retype.
            Exit Sub
        End If

        ' EcrireMDP reports failure only as "NOK"; any other return counts as success.
        If texteret = "NOK" Then
            MsgBox("ERREUR N° 101 : Erreur d'écriture du mot de passe...")
        Else
            Form1.MotDePasseDefini()
            MsgBox("Le mot de passe a bien été enregistré.")
        End If

        ' Reached after either outcome of the write, so DialogResult is OK whether or not saving
        ' worked.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub
End Class
