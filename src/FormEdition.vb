''' <summary>
''' Edit window of a personal point (new or existing): type, coordinates, lock, titles and
''' comments in French and English. Valider writes them to the point's row.
''' </summary>
Public Class FormEdition

    Private ROWS_TYPES As DataRowCollection

    ''' <summary>
    ''' Shows the point's row in the window; returns True, with the row changed, when Valider is
    ''' clicked, False (row unchanged) on Annuler.
    ''' </summary>
    Public Function Editer(ByVal ROW_POINT As DataRow) As Boolean
        Dim INSTANCE_LANGUE As Class_Langues = FormMaster.INSTANCE_LANGUE
        Me.Text = INSTANCE_LANGUE.Edition_TitreFenetre
        Label_Type.Text = INSTANCE_LANGUE.Edition_TypeDePoint
        Label_Coordonnees.Text = INSTANCE_LANGUE.Edition_Coordonnees & " (x ; y)"
        CheckBox_Verrou.Text = INSTANCE_LANGUE.Edition_Verrouiller
        Label_Francais.Text = INSTANCE_LANGUE.Edition_Francais
        Label_Anglais.Text = INSTANCE_LANGUE.Edition_Anglais
        Label_TitreFr.Text = INSTANCE_LANGUE.Edition_Titre
        Label_TitreEng.Text = INSTANCE_LANGUE.Edition_Titre
        Label_CommentairesFr.Text = INSTANCE_LANGUE.Edition_Commentaires
        Label_CommentairesEng.Text = INSTANCE_LANGUE.Edition_Commentaires
        Button_Valider.Text = INSTANCE_LANGUE.Edition_Valider
        Button_Annuler.Text = INSTANCE_LANGUE.Edition_Annuler

        'Types de points, titres dans la langue en cours
        ROWS_TYPES = FormMaster.DATASET_TYPES_POINTS.Tables(0).Rows
        ComboBox_Type.Items.Clear()
        For Each ROW_TYPE As DataRow In ROWS_TYPES
            ComboBox_Type.Items.Add(ROW_TYPE("TITRE_" & INSTANCE_LANGUE.Code_Langue).ToString)
            If ROW_TYPE("TAG").ToString = ROW_POINT("TYPE").ToString Then ComboBox_Type.SelectedIndex = ComboBox_Type.Items.Count - 1
        Next
        TextBox_X.Text = ROW_POINT("COORDONNEES_X").ToString
        TextBox_Y.Text = ROW_POINT("COORDONNEES_Y").ToString
        CheckBox_Verrou.Checked = CBool(ROW_POINT("VERROU"))
        TextBox_TitreFr.Text = ROW_POINT("TITRE_FR").ToString
        TextBox_CommentairesFr.Text = ROW_POINT("COMMENTAIRES_FR").ToString
        TextBox_TitreEng.Text = ROW_POINT("TITRE_ENG").ToString
        TextBox_CommentairesEng.Text = ROW_POINT("COMMENTAIRES_ENG").ToString

        If Me.ShowDialog() <> DialogResult.OK Then Return False

        ROW_POINT("TYPE") = ROWS_TYPES(ComboBox_Type.SelectedIndex)("TAG")
        ROW_POINT("COORDONNEES_X") = TextBox_X.Text
        ROW_POINT("COORDONNEES_Y") = TextBox_Y.Text
        ROW_POINT("VERROU") = CheckBox_Verrou.Checked.ToString.ToLower
        ROW_POINT("TITRE_FR") = TextBox_TitreFr.Text
        ROW_POINT("COMMENTAIRES_FR") = TextBox_CommentairesFr.Text
        ROW_POINT("TITRE_ENG") = TextBox_TitreEng.Text
        ROW_POINT("COMMENTAIRES_ENG") = TextBox_CommentairesEng.Text
        Return True
    End Function

End Class
