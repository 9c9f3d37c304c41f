Namespace AccesData

    '------------------------------------------------------------
    'ACCES AUX BASES XML (CENTRALE, PERSONNELLE, TYPES DE POINTS)
    '------------------------------------------------------------
    Public Module AccesXml

        'Colonnes d'une table de points, dans l'ordre des constantes CONST_POINT_*
        Public ReadOnly COLONNES_POINT() As String = {"ID", "VERROU", "TYPE", "COORDONNEES_X", "COORDONNEES_Y", "TITRE_FR", "COMMENTAIRES_FR", "TITRE_ENG", "COMMENTAIRES_ENG", "LOGIN_INSERT", "LOGIN_UPDATE"}

        'Lit un fichier xml dans un nouveau DataSet
        Public Function LireBdd(ByVal StrChemin As String) As DataSet
            Dim ds As New DataSet
            ds.ReadXml(StrChemin)
            Return ds
        End Function

        'Ecrit le DataSet dans le fichier xml
        Public Sub EcrireBdd(ByVal ds As DataSet, ByVal StrChemin As String)
            ds.WriteXml(StrChemin)
        End Sub

        'Renvoie la table des points d'une map (nommée par le Tag de la map), créée si elle n'existe pas
        Public Function TablePoints(ByVal ds As DataSet, ByVal StrTagMap As String) As DataTable
            If Not ds.Tables.Contains(StrTagMap) Then
                Dim TABLE_POINTS As DataTable = ds.Tables.Add(StrTagMap)
                For Each StrColonne As String In COLONNES_POINT
                    TABLE_POINTS.Columns.Add(StrColonne)
                Next
            End If
            Return ds.Tables(StrTagMap)
        End Function

    End Module

End Namespace
