''' <summary>
''' Small window shown while the databases of the open map are read, filtered, searched or saved.
''' The work itself is done by FormMaster (its default instance), then the window closes.
''' </summary>
Public Class FormLoader

    'Affiche la fenêtre avec son texte le temps du travail, puis la ferme
    Private Sub Travaille(ByVal StrTexte As String, ByVal Travail As Action)
        Try
            Label_Chargement.Text = StrTexte
            Me.Show()
            Me.Refresh()
            Travail()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.Close()
        End Try
    End Sub

    'Lit les bases de la map ouverte et affiche ses points, puis active menus et toolbar
    Public Sub Chargement()
        Travaille(FormMaster.INSTANCE_LANGUE.Chargement_Chargement, Sub()
                                                                        FormMaster.ChargeBdd()
                                                                        FormMaster.AffichePoints(False)
                                                                        FormMaster.ActiveMenu(True)
                                                                        FormMaster.ActiveToolBar(True)
                                                                    End Sub)
    End Sub

    'Réaffiche les points selon les filtres en cours
    Public Sub ReChargement()
        Travaille(FormMaster.INSTANCE_LANGUE.Chargement_Chargement, Sub() FormMaster.AffichePoints(False))
    End Sub

    'N'affiche que les points dont le titre contient le texte cherché, et les liste
    Public Sub Rechercher()
        Travaille(FormMaster.INSTANCE_LANGUE.Chargement_Chargement, Sub() FormMaster.AffichePoints(True))
    End Sub

    'Ecrit la base personnelle dans MYBDD.xml
    Public Sub Sauvegarder()
        Travaille(FormMaster.INSTANCE_LANGUE.Chargement_Sauvegarde, Sub()
                                                                        AccesData.EcrireBdd(FormMaster.DATASET_MYBDD, FormMaster.STR_CHEMIN_MYBDD)
                                                                        FormMaster.BOOL_MAJ = False
                                                                    End Sub)
    End Sub

End Class
