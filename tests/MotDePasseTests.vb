
''' <summary>
''' Tests the first-use password flow on the real forms. Each test gets a fresh temporary password
''' path and new default form instances. It drives Dlg_NewPass directly or through Form1's menu,
''' then checks the written file, the dialog result and Form1's controls. Modal windows are closed
''' by a timer that ticks while the blocking call pumps messages.
''' </summary>
Public Class MotDePasseTests

    Private ReadOnly Formulaires As USB_Administrator.My.MyProject.MyForms = USB_Administrator.My.MyProject.Forms
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own random folder.
    ''' </summary>
    Private ReadOnly Dossier As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(Dossier)
        ' CheminMDP is a shared public field, so both Form1_Load and EcrireMDP now use the
        ' temporary folder.
        ModMDP.CheminMDP = Path.Combine(Dossier, "mdp.txt")
        ' Clearing the default instances makes the next access create new forms instead of reusing
        ' one changed by an earlier test.
        Formulaires.Form1 = Nothing
        Formulaires.Dlg_NewPass = Nothing
    End Sub

    ' Appelle action en répétant tick pendant l'appel (boîtes modales comprises).
    Private Shared Sub Pendant(ByVal action As Action, ByVal tick As Action)
        ' Tick runs only while the thread pumps messages, which a modal call inside action does.
        Dim minuterie As New Timer With {.Interval = 50}
        AddHandler minuterie.Tick, Sub() tick()
        minuterie.Start()
        action()
        minuterie.Dispose()
    End Sub

    Private Function Saisir(ByVal mdp1 As String, ByVal mdp2 As String) As Dlg_NewPass
        Dim dlg As New Dlg_NewPass()
        dlg.TxTmdp1.Text = mdp1
        dlg.TxTmdp2.Text = mdp2
        Pendant(Sub() dlg.OK_Button_Click(Nothing, EventArgs.Empty),
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        ' Forms are matched by type name, so any such box opened by the click is
                        ' closed and the call can return.
                        If f.GetType().Name = "MessageBoxForm" Then f.Close()
                    Next
                End Sub)
        Return dlg
    End Function

    Private Sub VerifierFenetreInchangee()
        Assert.True(Formulaires.Form1.DéfinirMotDePasseToolStripMenuItem.Enabled)
        Assert.False(Formulaires.Form1.TxTmdpIA.Enabled)
        Assert.StartsWith("Aucun mot de passe", Formulaires.Form1.LbLInfoMDP.Text)
    End Sub

    <Fact>
    Public Sub Demarrage_SansPuisAvecMotDePasse()
        Formulaires.Form1.Show()
        VerifierFenetreInchangee()
        Assert.NotEqual(Drawing.SystemColors.ControlText, Formulaires.Form1.LbLInfoMDP.ForeColor)
        Formulaires.Form1.Close()

        File.WriteAllText(ModMDP.CheminMDP, "secret")
        ' A new Form1 is needed so that Form1_Load runs again and sees the file just written.
        Formulaires.Form1 = Nothing
        Formulaires.Form1.Show()
        Assert.False(Formulaires.Form1.DéfinirMotDePasseToolStripMenuItem.Enabled)
        Assert.True(Formulaires.Form1.TxTmdpIA.Enabled)
        Assert.Equal(Drawing.SystemColors.ControlText, Formulaires.Form1.LbLInfoMDP.ForeColor)
        Formulaires.Form1.Close()
    End Sub

    <Fact>
    Public Sub DeuxSaisiesIdentiques_EcritEtMetAJourLaFenetre()
        Dim dlg = Saisir("secret", "secret")
        Assert.Equal("secret", File.ReadAllText(ModMDP.CheminMDP))
        Assert.Equal(DialogResult.OK, dlg.DialogResult)
        Assert.False(Formulaires.Form1.DéfinirMotDePasseToolStripMenuItem.Enabled)
        Assert.True(Formulaires.Form1.TxTmdpIA.Enabled)
        Assert.StartsWith("Il s'agit", Formulaires.Form1.LbLInfoMDP.Text)
    End Sub

    <Theory>
    <InlineData("secret", "autre")>
    <InlineData("", "")>
    Public Sub SaisiesRefusees_NEcritRienEtResteOuvert(ByVal mdp1 As String, ByVal mdp2 As String)
        Dim dlg = Saisir(mdp1, mdp2)
        ' Mismatched or empty inputs leave no file, and DialogResult None means the dialog would
        ' stay open.
        Assert.False(File.Exists(ModMDP.CheminMDP))
        Assert.Equal(DialogResult.None, dlg.DialogResult)
        VerifierFenetreInchangee()
    End Sub

    <Fact>
    Public Sub EcritureImpossible_FenetreInchangee()
        ' The "absent" folder is never created, so WriteAllText throws and EcrireMDP returns
        ' "NOK".
        ModMDP.CheminMDP = Path.Combine(Dossier, "absent", "mdp.txt")
        Saisir("secret", "secret")
        VerifierFenetreInchangee()
    End Sub

    <Fact>
    Public Sub Annuler_DepuisLeMenu_NEcritRien()
        Formulaires.Form1.Show()
        ' PerformClick blocks in ShowDialog; once the dialog is visible, the tick clicks Cancel to
        ' end it.
        Pendant(Sub() Formulaires.Form1.DéfinirMotDePasseToolStripMenuItem.PerformClick(),
                Sub() If Formulaires.Dlg_NewPass.Visible Then Formulaires.Dlg_NewPass.Cancel_Button.PerformClick())
        Assert.Equal(DialogResult.Cancel, Formulaires.Dlg_NewPass.DialogResult)
        Assert.False(File.Exists(ModMDP.CheminMDP))
        Formulaires.Form1.Close()
    End Sub

End Class
