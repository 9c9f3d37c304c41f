Imports Tr_Explorer

Public Class TestsMenuPoint

    ''' <summary>
    ''' Returns the enabled state of Modifier, Supprimer and Proposer, in that order, so the three
    ''' can be compared as one array.
    ''' </summary>
    Private Function Actifs(ByVal f As FormMaster) As Boolean()
        Return {f.ModifierToolStripMenuItem.Enabled, f.SupprimerToolStripMenuItem.Enabled, f.ProposerToolStripMenuItem.Enabled}
    End Function

    <Fact>
    Public Sub Ouverture_MontreLesInformationsEtProtegeLesPointsCentrauxEtVerrouilles()
        Dim f As FormMaster = Demarre()
        OuvreMap(f, "PLAINES_NORD")
        ' The clicked picture becomes PICT_POINT_TO_EDIT, and the menu lines show the title,
        ' coordinates, comment and both logins; an empty update login stays blank.
        Assert.Same(Menu(f, "Chef des pillards"), f.PICT_POINT_TO_EDIT)
        Assert.Equal({"Chef des pillards", "x : 0.0", "y : 0.0", "Très dangereux", "moi", ""}, {f.TitreToolStripMenuItem.Text, f.CoordonneeXToolStripMenuItem.Text, f.CoordonneeYToolStripMenuItem.Text, f.DetailsCommentairesToolStripMenuItem.Text, f.LogininsertToolStripMenuItem.Text, f.LoginupdateToolStripMenuItem.Text})
        Assert.Equal({True, True, True}, Actifs(f))
        ' Nid de pillards belongs to the central base, so all three actions are off, and a
        ' placeholder text stands in for the comment.
        Menu(f, "Nid de pillards")
        Assert.Equal("Pas de commentaires", f.DetailsCommentairesToolStripMenuItem.Text)
        Assert.Equal({False, False, False}, Actifs(f))
        ' Vieille tour is personal but locked (its VERROU is true below), so only deletion is
        ' disabled.
        Menu(f, "Vieille tour")
        Assert.Equal({True, False, True}, Actifs(f))
        Ferme(f)
    End Sub

    <Fact>
    Public Sub ModifierPuisSupprimer_ChangentLaBaseEtLaCarteEtSontEnregistres()
        Dim f As FormMaster = Demarre()
        OuvreMap(f, "PLAINES_NORD")
        Dim tour As PictureBox = Menu(f, "Vieille tour")
        Dim icone As Image = tour.Image
        ' The handler fills in the next FormEdition before the click that opens it; the type label
        ' Bête is stored as the code BETE.
        Repond(Sub(fenetre)
                   Dim edition As FormEdition = fenetre
                   edition.ComboBox_Type.SelectedItem = "Bête"
                   edition.TextBox_TitreFr.Text = "Tour en ruine"
                   edition.TextBox_X.Text = "250.0"
                   edition.Button_Valider.PerformClick()
               End Sub)
        f.ModifierToolStripMenuItem.PerformClick()
        Dim ligne As DataRow = tour.Tag
        ' The edit writes into the DataRow held in the picture's Tag and keeps VERROU as it was.
        Assert.Equal({"BETE", "Tour en ruine", "250.0", "true"}, {ligne("TYPE"), ligne("TITRE_FR"), ligne("COORDONNEES_X"), ligne("VERROU")})
        Assert.NotSame(icone, tour.Image)
        ' X = 250 maps to pixel (250 + 500) / 2.5 = 300, so the picture's centre moves there.
        Assert.Equal(300, tour.Left + tour.Width \ 2)
        Assert.Equal(Global.Tr_Explorer.My.MySettings.Default.User_Login, ligne("LOGIN_UPDATE"))
        ' BOOL_MAJ flags that there are unsaved changes.
        Assert.True(f.BOOL_MAJ)
        'Annuler ne change rien
        Repond(Sub(fenetre)
                   CType(fenetre, FormEdition).TextBox_TitreFr.Text = "Autre"
                   CType(fenetre, FormEdition).Button_Annuler.PerformClick()
               End Sub)
        f.ModifierToolStripMenuItem.PerformClick()
        Assert.Equal("Tour en ruine", ligne("TITRE_FR"))
        Menu(f, "Chef des pillards")
        f.SupprimerToolStripMenuItem.PerformClick()
        Assert.DoesNotContain("Chef des pillards", Titres(f))
        ' The personal table held Chef des pillards and the tower, so one row is left.
        Assert.Single(f.DATASET_MYBDD.Tables("PLAINES_NORD").Rows)
        f.EnregistrerToolStripMenuItem.PerformClick()
        OuvreMap(f, "PLAINES_NORD")
        ' After saving and reopening, both the renamed tower and the deletion persist.
        Assert.Equal("Balise de la colline,Hôpital du camp,Mission du sergent,Nid de pillards,Tour en ruine", Titres(f))
        Ferme(f)
    End Sub

End Class
