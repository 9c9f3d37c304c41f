Imports Tr_Explorer

Public Class TestsDemarrage

    <Theory>
    <InlineData("FR", "Plaines du Nord")>
    <InlineData("ENG", "Northern Plains")>
    Public Sub Demarrage_RemplitLArbreDesMapsDansLaLangue(ByVal StrLangue As String, ByVal StrTitreMap As String)
        ' Demarre sets the language before the form is shown, so the tree's texts come in that
        ' language.
        Dim f As FormMaster = Demarre(StrLangue)
        Assert.Equal({"Aurelia", "Boreas"}, f.TreeView_Map.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        Assert.Equal(StrTitreMap, f.TreeView_Map.Nodes(0).Nodes(0).Nodes(0).Text)
        ' No map is open yet, so the test expects zoom-in and search to be disabled.
        Assert.False(f.Pt_Zoom_In.Enabled)
        Assert.False(f.Button_Chercher.Enabled)
        Ferme(f)
    End Sub

    <Fact>
    Public Sub Parametres_EnregistreLangueEtCompte()
        Dim f As FormMaster = Demarre()
        Dim StrMessage As String = Nothing
        ' The handler is armed before the menu click because that click waits in ShowDialog; the
        ' inner Repond, armed before Enregistrer, catches the language message box in the same
        ' way.
        Repond(Sub(fenetre)
                   Dim p As FormParametres = fenetre
                   ' Index 1 is ENG, which differs from the FR that Demarre set, so the language
                   ' message must appear.
                   p.ComboBox_Langue.SelectedIndex = 1
                   p.TextBox_Login.Text = "pilote"
                   p.TextBox_Pwd.Text = "secret"
                   Repond(Sub(boite) StrMessage = TexteMessage(boite))
                   p.Button_Enregistrer.PerformClick()
               End Sub)
        f.ParametresToolStripMenuItem.PerformClick()
        With Global.Tr_Explorer.My.MySettings.Default
            'Ce que lira le prochain démarrage
            .Reload()
            Assert.Equal(FormMaster.INSTANCE_LANGUE.Param_SelectLangueMessage, StrMessage)
            Assert.Equal("ENG", .Code_Langue)
            Assert.Equal("pilote", .User_Login)
            Assert.Equal("secret", .User_Pwd)
            'Annuler laisse les paramètres
            Repond(Sub(fenetre)
                       CType(fenetre, FormParametres).TextBox_Login.Text = "autre"
                       CType(fenetre, FormParametres).Button_Annuler.PerformClick()
                   End Sub)
            f.ParametresToolStripMenuItem.PerformClick()
            Assert.Equal("pilote", .User_Login)
            ' Resets the shared settings so that later tests start in French with an empty
            ' account.
            .Code_Langue = "FR"
            .User_Login = ""
            .User_Pwd = ""
            .Save()
        End With
        Ferme(f)
    End Sub

    <Fact>
    Public Sub APropos_MontreTitreVersionEtDescription()
        Dim f As FormMaster = Demarre()
        Dim StrTextes() As String = Nothing
        Repond(Sub(fenetre)
                   Dim boite As AboutBox = fenetre
                   StrTextes = {boite.Text, boite.Label_Version.Text, boite.TextBox_Description.Text}
                   boite.Button_OK.PerformClick()
               End Sub)
        f.AProposToolStripMenuItem.PerformClick()
        Assert.Equal({"A propos de TR Explorer", "Version 1.0.0.0", FormMaster.INSTANCE_LANGUE.APropos_Description}, StrTextes)
        Ferme(f)
    End Sub

    <Fact>
    Public Sub Quitter_ApresUneModification_DemandeEtEnregistre()
        Dim f As FormMaster = Demarre()
        OuvreMap(f, "PLAINES_NORD")
        ' Menu points the context menu at this icon, so Supprimer deletes that point and leaves
        ' the base modified.
        Menu(f, "Chef des pillards")
        f.SupprimerToolStripMenuItem.PerformClick()
        Dim StrMessage As String = Nothing
        ' Answering Yes to the save question writes MYBDD.xml without the point; Ferme later
        ' restores the shipped file.
        Repond(Sub(boite) StrMessage = TexteMessage(boite, DialogResult.Yes))
        f.QuitterToolStripMenuItem.PerformClick()
        Assert.Equal(FormMaster.INSTANCE_LANGUE.Map_MessageSauvegarde, StrMessage)
        Assert.DoesNotContain("Chef des pillards", IO.File.ReadAllText(IO.Path.Combine(DOSSIER_DATA, "MYBDD.xml")))
        Assert.True(f.IsDisposed)
        Ferme(f)
    End Sub

    <Fact>
    Public Sub Fermer_SansModification_GardeLaTailleEtQuitte()
        Dim f As FormMaster = Demarre()
        f.Size = New Size(900, 600)
        ' With no modification, closing asks nothing and stores the window size and maximized
        ' state.
        f.Close()
        Assert.True(f.IsDisposed)
        With Global.Tr_Explorer.My.MySettings.Default
            .Reload()
            Assert.Equal(New Size(900, 600), .FormMasterSize)
            Assert.False(.FormMasterMaxSize)
            ' Puts a size back in the settings so that later tests do not start at 900 by 600.
            .FormMasterSize = New Size(1054, 666)
            .Save()
        End With
        Ferme(f)
    End Sub

End Class
