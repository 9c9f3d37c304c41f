''' <summary>
''' Small window shown while the databases of the open map are read, filtered, searched or saved.
''' The work itself is done by FormMaster (its default instance), then the window closes.
''' </summary>
Public Class FormLoader

    Private Sub Affiche(ByVal StrTexte As String)
        Label_Chargement.Text = StrTexte
        Me.Show()
        Me.Refresh()
    End Sub

    'Lit les bases de la map ouverte et affiche ses points, puis active menus et toolbar
    Public Sub Chargement()
        Try
            Affiche(FormMaster.INSTANCE_LANGUE.Chargement_Chargement)
            FormMaster.ChargeBdd()
            FormMaster.AffichePoints(False)
            FormMaster.ActiveMenu(True)
            FormMaster.ActiveToolBar(True)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.Close()
        End Try
    End Sub

    'Réaffiche les points selon les filtres en cours
    Public Sub ReChargement()
        Try
            Affiche(FormMaster.INSTANCE_LANGUE.Chargement_Chargement)
            FormMaster.AffichePoints(False)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.Close()
        End Try
    End Sub

    'N'affiche que les points dont le titre contient le texte cherché, et les liste
    Public Sub Rechercher()
        Try
            Affiche(FormMaster.INSTANCE_LANGUE.Chargement_Chargement)
            FormMaster.AffichePoints(True)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.Close()
        End Try
    End Sub

    'Ecrit la base personnelle dans MYBDD.xml
    Public Sub Sauvegarder()
        Try
            Affiche(FormMaster.INSTANCE_LANGUE.Chargement_Sauvegarde)
            AccesData.EcrireBdd(FormMaster.DATASET_MYBDD, FormMaster.STR_CHEMIN_MYBDD)
            FormMaster.BOOL_MAJ = False
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.Close()
        End Try
    End Sub

End Class
