Module ModMDP

    ' Fichier du mot de passe, à côté du programme.
    Public CheminMDP As String = System.IO.Path.Combine(Application.StartupPath, "mdp.txt")

    ' Écrit le mot de passe tel quel ; renvoie "OK", ou "NOK" si l'écriture échoue.
    Public Function EcrireMDP(ByVal mdp As String) As String
        Try
            System.IO.File.WriteAllText(CheminMDP, mdp)
            Return "OK"
        Catch ex As Exception
            Return "NOK"
        End Try
    End Function

End Module
