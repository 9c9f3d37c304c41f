' Drives the map screen of FormMaster. A background worker fills the map tree from an XML config,
' and double-clicking a map leaf reads its packed Tag through ChargeMapInfos to load the picture
' and the pixel/world transposition. The points of the central and personal databases are then
' drawn as icons by AffichePoints, AffichePoint and PlacePoint, filtered by the ticked types and
' an optional title search. Toolbar tools (move, zoom, point placement) work through
' STR_CURSORS_EN_COURS_TAG. Zoom, CoordonneesTr and PlacePoint all share STR_MAP_X0/Y0/TXX/TXY, so
' ChargeTransposition must run again whenever the picture size changes. Personal points can be
' added, edited, deleted or proposed to a web service, and each change sets BOOL_MAJ.
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Math
Imports System.Data
Imports System.Data.OleDb
Imports System.ComponentModel

Imports System.Security.Permissions

Partial Public Class FormMaster
    Inherits System.Windows.Forms.Form


    ''TOOLTIP UTILISE POUR : CHOIX DU TYPE DE CURSEUR
    '-----------------------------------------------------------------------

    Private Sub Pt_Alien_Boss_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Alien_Boss.Click
        ' The six point-tool handlers below share one body: the form cursor is loaded from
        ' point.cur in the cursors folder, and the clicked control goes to SetCursor. A missing or
        ' unreadable cursor file raises here, and the message box shows it.
        Try
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Cible_Quete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Cible_Quete.Click
        Try
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Bete_Boss_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Bete_Boss.Click
        Try
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Canon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Canon.Click
        Try
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Vehicule_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Vehicule.Click
        Try
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Info_Zone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Info_Zone.Click
        Try
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''ACTION SUR LA TREEVIEW DE LA MAP (CARTES)
    '-----------------------------------------------------------------------

    Private Sub TreeView_Map_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView_Map.DoubleClick
        Try
            ' Only a leaf node carries a map Tag. Planet and region nodes have children and fall
            ' through the next test without loading anything.
            If CType(sender, TreeView).SelectedNode Is Nothing Then Exit Sub

            If TreeView_Map.SelectedNode.GetNodeCount(False) = 0 Then

                'On vérifie que le fichier cfg est complet, cad qu'il a eut les descriptions correctes des containers
                If BOOL_MAJ Then
                    ' BOOL_MAJ marks changes to the open map that are not saved yet. The user may
                    ' load the new map and lose them, or cancel here.
                    If MsgBox(INSTANCE_LANGUE.ListeCartesFiltres_MessageChargement, MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        ' Cancelling keeps the current map and its unsaved points exactly as they
                        ' are.
                        Exit Sub
                    End If
                End If

                'On transfert le Tag de la Map choisie dans le PictureBox_Map.Tag
                PictureBox_Map.Tag = TreeView_Map.SelectedNode.Tag

                'On charge les informations de la map
                PictureBox_Map.Controls.Clear()
                ' ChargeMapInfos splits PictureBox_Map.Tag, so the Tag must be copied first. The
                ' controls are cleared first so the old map's point icons do not stay on the new
                ' picture.
                ChargeMapInfos(PictureBox_Map)

                'On libère la mémoire
                MonDataset.Tables.Clear()

                ' A language code other than FR or ENG leaves the window title unchanged.
                Select Case INSTANCE_LANGUE.Code_Langue

                    Case "FR"
                        Me.Text = STR_LOGICIEL_NOM & " - " & STR_MAP_TITRE_FR
                    Case "ENG"
                        Me.Text = STR_LOGICIEL_NOM & " - " & STR_MAP_TITRE_ENG

                End Select

                ' Reloading through FormLoader happens only after the map's bounds and
                ' transposition are set, because placing points depends on them.
                FormLoader.Chargement()

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    'On fait avec un CFG
    Private Sub InitTreeView(ByVal StrCheminCfg As String, ByVal worker As BackgroundWorker)
        ' Runs on a BackgroundWorker thread, so the nodes are built here and handed out one planet
        ' at a time through ReportProgress. The progress percentage is always 0. A missing
        ' PLANETE, REGION or MAP table, or a missing column, throws and ends in the message box.
        Try
            Dim ds As DataSet = New DataSet
            ds.ReadXml(StrCheminCfg)

            Dim Node_Planete As TreeNode = New TreeNode
            For Each ROW_PLANETE As DataRow In ds.Tables("PLANETE").Rows
                Dim Node_Planete_Exemple As TreeNode = New TreeNode
                Node_Planete_Exemple.Text = ROW_PLANETE("Titre").ToString
                Node_Planete_Exemple.Tag = ROW_PLANETE("Tag").ToString
                Node_Planete_Exemple.ImageIndex = 0
                Node_Planete_Exemple.SelectedImageIndex = 0
                Node_Planete.Nodes.Add(Node_Planete_Exemple)

                ' Regions are linked to their planet by comparing Planete_Id as strings. Every
                ' region row is scanned for each planet, and every map row for each matching
                ' region.
                For Each ROW_REGION As DataRow In ds.Tables("REGION").Rows

                    If ROW_PLANETE("Planete_Id").ToString = ROW_REGION("Planete_Id").ToString Then

                        Dim Node_Region_exemple As TreeNode = New TreeNode
                        Node_Region_exemple.Text = ROW_REGION("Titre").ToString
                        Node_Region_exemple.Tag = ROW_REGION("Tag").ToString
                        Node_Region_exemple.ImageIndex = 1
                        Node_Region_exemple.SelectedImageIndex = 1
                        Node_Planete_Exemple.Nodes.Add(Node_Region_exemple)

                        For Each ROW_MAP As DataRow In ds.Tables("MAP").Rows
                            If ROW_REGION("Region_Id").ToString = ROW_MAP("Region_Id").ToString Then

                                Dim Node_Map_exemple As TreeNode = New TreeNode

#Region "REMPLIR LE TREEVIEW_MAP AVEC LES TITRE DES CARTES EN ----->TRADUCTION<----- "

                                ' The shown title column is TITRE_ plus the current language code.
                                ' A code with no matching column throws and stops the whole fill.
                                Node_Map_exemple.Text = ROW_MAP("TITRE_" & INSTANCE_LANGUE.Code_Langue).ToString

#End Region

                                ' The map Tag packs ten fields separated by STR_TAB_SEPARATEUR, in this order:
                                ' planet Tag, region Tag, map Id, map Tag, XMIN, YMAX, XMAX, YMIN,
                                ' TITRE_FR, TITRE_ENG. The Y bounds come before and after the X
                                ' maximum, not side by side. A separator inside any value would shift
                                ' every later field.
                                Node_Map_exemple.Tag = ROW_PLANETE("Tag").ToString & STR_TAB_SEPARATEUR & ROW_REGION("Tag").ToString & STR_TAB_SEPARATEUR & ROW_MAP("Id").ToString & STR_TAB_SEPARATEUR & ROW_MAP("Tag").ToString & STR_TAB_SEPARATEUR & ROW_MAP("XMIN") & STR_TAB_SEPARATEUR & ROW_MAP("YMAX") & STR_TAB_SEPARATEUR & ROW_MAP("XMAX") & STR_TAB_SEPARATEUR & ROW_MAP("YMIN") & STR_TAB_SEPARATEUR & ROW_MAP("TITRE_FR").ToString & STR_TAB_SEPARATEUR & ROW_MAP("TITRE_ENG").ToString

                                Node_Map_exemple.ImageIndex = 2
                                Node_Map_exemple.SelectedImageIndex = 2
                                Node_Region_exemple.Nodes.Add(Node_Map_exemple)
                            End If
                        Next
                    End If

                Next
                ' The finished planet subtree is passed as the user state, so the receiving
                ' handler can add it to TreeView_Map on the UI thread.
                worker.ReportProgress(0, Node_Planete_Exemple)

            Next

            ds.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''FILTRES MAP ET POINTS
    '-----------------------------------------------------------------------

    Public Sub CheckFiltreValue(ByVal value As Object)
        ' The value is an Object converted to Boolean on assignment. All 28 type boxes are set,
        ' but not the two database boxes. Nothing is redrawn until ButtonAppliquer is clicked.
        CheckBox_Alien.Checked = value
        CheckBox_Autre.Checked = value
        CheckBox_Bete.Checked = value
        CheckBox_Balise.Checked = value
        CheckBox_Bataille.Checked = value
        CheckBox_Cantine.Checked = value
        CheckBox_Embarquement.Checked = value
        CheckBox_Hopital.Checked = value
        CheckBox_Ingenierie.Checked = value
        CheckBox_Instance.Checked = value
        CheckBox_Instructeur.Checked = value
        CheckBox_Logo.Checked = value
        CheckBox_Mission.Checked = value
        CheckBox_Point_Control.Checked = value
        CheckBox_Portail.Checked = value
        CheckBox_Site.Checked = value
        CheckBox_Surplus_Militaire.Checked = value
        CheckBox_Teleporteur.Checked = value
        CheckBox_Vente_Arme.Checked = value
        CheckBox_Vente_Armure.Checked = value
        CheckBox_Vente_Generale.Checked = value
        CheckBox_Vente_Medical.Checked = value
        CheckBox_Alien_Boss.Checked = value
        CheckBox_Bete_Boss.Checked = value
        CheckBox_Canon.Checked = value
        CheckBox_Cible_Quete.Checked = value
        CheckBox_Info_Zone.Checked = value
        CheckBox_Vehicule.Checked = value
    End Sub


    Private Sub ButtonAppliquer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAppliquer.Click
        ' CBool of a CheckState gives False only for Unchecked. Both Checked and Indeterminate
        ' count as True.
        Try
            'boolean
            BoolFiltreUseBddCentrale = CBool(CheckBox_BddCentrale.CheckState)
            BoolFiltreUseBddPerso = CBool(CheckBox_BddPerso.CheckState)

            'string
            StrFiltrePoints = ConstruitStrFiltrePoints()
            ' The old icons are removed before ReChargement, so only points that pass the new
            ' filters are drawn again.
            PictureBox_Map.Controls.Clear()

            FormLoader.ReChargement()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonCocher_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCocher.Click
        Try
            ' The Tag alternates between 0 and 1 and records which action the next click performs.
            ' The button text always names the opposite action to the one just done.
            Select Case ButtonCocher.Tag
                Case 0
                    ButtonCocher.Text = INSTANCE_LANGUE.ListeCartesFiltres_DecocherTous
                    ButtonCocher.Tag = 1
                    CheckFiltreValue(True)
                    Exit Sub

                Case 1
                    ButtonCocher.Text = INSTANCE_LANGUE.ListeCartesFiltres_CocherTous
                    ButtonCocher.Tag = 0
                    CheckFiltreValue(False)
                    Exit Sub

            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the type filter that AffichePoints reads. Each ticked box appends a space, the type
    ''' name and STR_FILTRE_SEPARATEUR, for example " BETE" &amp; sep &amp; " CANON" &amp; sep.
    ''' Several box names differ from the type stored (Mission gives QUETE, Point_Control gives
    ''' CONTROL, Vente_* gives VENDEUR_*). When no box is ticked the result is empty, and
    ''' AffichePoints treats that as no filter, so every type is shown.
    ''' </summary>
    Public Function ConstruitStrFiltrePoints()

        Dim StrWhere As String = ""


        If CheckBox_Alien.Checked Then
            ' The leading space and trailing separator bound each token. AffichePoints searches
            ' for " ALIEN" & sep, which " ALIEN_BOSS" & sep does not contain, so ALIEN and
            ' ALIEN_BOSS are filtered apart.
            StrWhere = StrWhere & " ALIEN" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Autre.Checked Then
            StrWhere = StrWhere & " AUTRES" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Balise.Checked Then
            StrWhere = StrWhere & " BALISE" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Bataille.Checked Then
            StrWhere = StrWhere & " BATAILLE" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Bete.Checked Then
            StrWhere = StrWhere & " BETE" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Cantine.Checked Then
            StrWhere = StrWhere & " CANTINE" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Embarquement.Checked Then
            StrWhere = StrWhere & " EMBARQUEMENT" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Hopital.Checked Then
            StrWhere = StrWhere & " HOPITAL" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Ingenierie.Checked Then
            StrWhere = StrWhere & " INGENIERIE" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Instance.Checked Then
            StrWhere = StrWhere & " INSTANCE" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Instructeur.Checked Then
            StrWhere = StrWhere & " INSTRUCTEUR" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Logo.Checked Then
            StrWhere = StrWhere & " LOGO" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Mission.Checked Then
            StrWhere = StrWhere & " QUETE" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Point_Control.Checked Then
            StrWhere = StrWhere & " CONTROL" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Portail.Checked Then
            StrWhere = StrWhere & " PORTAIL" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Site.Checked Then
            StrWhere = StrWhere & " SITE" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Surplus_Militaire.Checked Then
            StrWhere = StrWhere & " SURPLUS_MILITAIRE" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Teleporteur.Checked Then
            StrWhere = StrWhere & " TELEPORTEUR" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Vente_Arme.Checked Then
            StrWhere = StrWhere & " VENDEUR_ARME" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Vente_Armure.Checked Then
            StrWhere = StrWhere & " VENDEUR_ARMURE" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Vente_Generale.Checked Then
            StrWhere = StrWhere & " VENDEUR_GENERAL" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Vente_Medical.Checked Then
            StrWhere = StrWhere & " VENDEUR_MEDICAL" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Alien_Boss.Checked Then
            StrWhere = StrWhere & " ALIEN_BOSS" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Bete_Boss.Checked Then
            StrWhere = StrWhere & " BETE_BOSS" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Canon.Checked Then
            StrWhere = StrWhere & " CANON" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Cible_Quete.Checked Then
            StrWhere = StrWhere & " CIBLE_QUETE" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Info_Zone.Checked Then
            StrWhere = StrWhere & " INFO_ZONE" & STR_FILTRE_SEPARATEUR
        End If
        If CheckBox_Vehicule.Checked Then
            StrWhere = StrWhere & " VEHICULE" & STR_FILTRE_SEPARATEUR
        End If

        Return StrWhere

    End Function

    Private Sub Button_Initialiser_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Initialiser.Click
        Try
            ' Resets both the type filter and the title search but leaves the check boxes as they
            ' are. The next Appliquer rebuilds StrFiltrePoints from the boxes.
            StrFiltrePoints = ""

            'On appelle l'initialisation pour les colonnes
            DataGridviewColonnes(DataGridView_Result)

            TextBox_Recherche_Titre.Text = ""
            StrFiltreRechercheTitre = ""

            PictureBox_Map.Controls.Clear()

            FormLoader.ReChargement()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button_Chercher_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Chercher.Click
        Try
            ' The type filter is cleared too, so a title search covers every point type of the
            ' ticked databases.
            StrFiltrePoints = ""

            'On appelle l'initialisation pour les colonnes
            DataGridviewColonnes(DataGridView_Result)

            ' Upper-cased because AffichePoints compares it with upper-cased titles, which makes
            ' the search case-insensitive. An empty text matches every title.
            StrFiltreRechercheTitre = TextBox_Recherche_Titre.Text.ToUpper

            PictureBox_Map.Controls.Clear()

            ' Rechercher is used here instead of ReChargement, and the grid was just reset so that
            ' only this search's results are listed.
            FormLoader.Rechercher()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Columns.Clear also drops any rows, so this call also empties the previous result list.
    ''' AffichePoints adds cells in the order number, ID, type, x, y, title, and that order must
    ''' match the CST_ indices.
    ''' </summary>
    Public Sub DataGridviewColonnes(ByVal MyDataGridView As DataGridView)
        Try
            With MyDataGridView
                .Columns.Clear()
                .ColumnCount = 6
                .RowHeadersVisible = False
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                .ClipboardCopyMode = DataGridViewClipboardCopyMode.Disable

                ' The ID column is hidden, and the x and y columns keep no header text.
                MyDataGridView.Columns(CST_NO).HeaderText = "N°"
                MyDataGridView.Columns(CST_NO).Name = "No"
                MyDataGridView.Columns(CST_NO).Visible = True

                MyDataGridView.Columns(CST_ID_POINT).Name = "Point_Id"
                MyDataGridView.Columns(CST_ID_POINT).Visible = False

                MyDataGridView.Columns(CST_TYPE_POINT).HeaderText = "Type"
                MyDataGridView.Columns(CST_TYPE_POINT).Name = "Type"

                MyDataGridView.Columns(CST_COORD_X).Name = "x"
                MyDataGridView.Columns(CST_COORD_Y).Name = "y"

                MyDataGridView.Columns(CST_TITRE_POINT).HeaderText = INSTANCE_LANGUE.ListeCartesFiltres_TitreColonne
                MyDataGridView.Columns(CST_TITRE_POINT).Name = "Titre"

            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub



 

    ''ZOOM ET DEZOOM A L'AIDE DE LA MOLETTE
    '------------------------------------------------------------------------------------------------


    Private Sub Panel_Map_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel_Map.MouseWheel
        Try
            Dim newV As Integer = 0
            ' A usual wheel notch has a Delta of 120 and scrolls 40 pixels. A positive delta
            ' (wheel forward) lowers the scroll value, so the view moves up.
            newV = CInt(Panel_Map.VerticalScroll.Value - e.Delta / 3)
            Panel_Map.AutoScrollPosition = New Point(Panel_Map.HorizontalScroll.Value, newV)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Parses with the ciClone culture and turns the number back into a string with CStr, which
    ''' uses the current culture. The return type is implicitly Object.
    ''' </summary>
    Public Function GetStringToDouble(ByVal value As String)
        Return CStr(Convert.ToDouble(value, ciClone))
    End Function

    Public Function TexteCoordonnees(ByVal StrX As String, ByVal StrY As String)
        Try
            ' CoordonneesTr returns dots, and they become commas only for display. Stored
            ' coordinates keep the dots.
            StrX = Replace(StrX, ".", ",")
            StrY = Replace(StrY, ".", ",")

            Return INSTANCE_LANGUE.Map_Coordonnees & " (x " & STR_TAB_SEPARATEUR_COORDS & " y) : (" & StrX & STR_TAB_SEPARATEUR_COORDS & StrY & ")"
        Catch ex As Exception
            ' When the build fails, the label shows (0, 0) rather than raising an error.
            Return INSTANCE_LANGUE.Map_Coordonnees & " (x " & STR_TAB_SEPARATEUR_COORDS & " y) : (0" & STR_TAB_SEPARATEUR_COORDS & "0)"
        End Try
    End Function


''' <summary>
''' Panel_Map receives MouseWheel only when it has focus. Hovering the map gives it focus so the
''' wheel scrolls the panel.
''' </summary>
Private Sub PictureBox_Map_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Map.MouseHover
        Panel_Map.Focus()
    End Sub


    Private Sub PictureBox_Map_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Map.MouseMove
        Dim arr_coord As Object
        Try

            ' The form cursor is set again from CURSOR_EN_COURS on every move. Deplacer also
            ' handles this same MouseMove event.
            Me.Cursor = CURSOR_EN_COURS
            ' CoordonneesTr returns "x" & STR_TAB_SEPARATEUR_COORDS & "y", and the split gives the
            ' two parts back for the label.
            arr_coord = Split(CoordonneesTr(e.X, e.Y), STR_TAB_SEPARATEUR_COORDS)
            Label_Coord.Text = TexteCoordonnees(arr_coord(0), arr_coord(1))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Converts a pixel on the map picture to world coordinates. With XMIN=-1000, XMAX=1000, width
    ''' 2000: TXX=1 and X0=1000. With YMAX=500, YMIN=-500, height 1000: TXY=1 and Y0=500. Pixel
    ''' (1500, 200) gives x=(1500-1000)*1=500.0 and y=(500-200)*1=300.0. Y is reversed because pixel
    ''' rows grow downward. Results go into the shared STR_FORMAT_TR_X/Y.
    ''' </summary>
    Public Function CoordonneesTr(ByVal IntXCurseur As Integer, ByVal IntYCurseur As Integer)

        Try

            STR_FORMAT_TR_X = 0
            If IntXCurseur < STR_MAP_X0 Then
                ' The two branches use the same formula. A pixel exactly on X0 keeps the preset 0,
                ' which the formula would also give.
                STR_FORMAT_TR_X = FormatNumber((IntXCurseur - STR_MAP_X0) * STR_MAP_TXX, 1, , , TriState.False)
            End If
            If IntXCurseur > STR_MAP_X0 Then
                ' FormatNumber keeps one decimal. TriState.False turns off digit grouping, so
                ' 1234.5 cannot gain a group separator that the later replace would turn into a
                ' dot.
                STR_FORMAT_TR_X = FormatNumber((IntXCurseur - STR_MAP_X0) * STR_MAP_TXX, 1, , , TriState.False)
            End If

            STR_FORMAT_TR_Y = 0
            If IntYCurseur < STR_MAP_Y0 Then
                STR_FORMAT_TR_Y = FormatNumber((STR_MAP_Y0 - IntYCurseur) * STR_MAP_TXY, 1, , , TriState.False)
            End If
            If IntYCurseur > STR_MAP_Y0 Then
                STR_FORMAT_TR_Y = FormatNumber((STR_MAP_Y0 - IntYCurseur) * STR_MAP_TXY, 1, , , TriState.False)
            End If

            ' Decimal commas from the current culture become dots. This dotted form is stored in
            ' new points and read back by PlacePoint.
            STR_FORMAT_TR_X = Replace(STR_FORMAT_TR_X, ",", ".")
            STR_FORMAT_TR_Y = Replace(STR_FORMAT_TR_Y, ",", ".")

            Return STR_FORMAT_TR_X & STR_TAB_SEPARATEUR_COORDS & STR_FORMAT_TR_Y

        Catch ex As Exception
            ' Any conversion failure gives the origin "0" & sep & "0", so callers always get two
            ' parts to split.
            Return "0" & STR_TAB_SEPARATEUR_COORDS & "0"
        End Try

    End Function


    ''CHARGEMENT DE LA MAP ET DE SES POINTS
    '-----------------------------------------------------------------------

    ''' <summary>
    ''' Reads the map node's Tag (fields in CONST_MAP_* order) into STR_MAP_*, shows the map's
    ''' picture and sets the transposition so that the top left pixel is (XMIN, YMAX) and the
    ''' bottom right one (XMAX, YMIN).
    ''' </summary>
    Public Sub ChargeMapInfos(ByVal MyPictureBox As PictureBox)
        Try
            ' A Tag with fewer than ten fields makes an index fail. The catch then shows the
            ' message, and the map stays only partly loaded.
            Dim arr_map As Object = Split(MyPictureBox.Tag, STR_TAB_SEPARATEUR)
            STR_MAP_PLANETE = arr_map(CONST_MAP_PLANETE)
            STR_MAP_REGION = arr_map(CONST_MAP_REGION)
            STR_MAP_ID = arr_map(CONST_MAP_ID)
            STR_MAP_TAG = arr_map(CONST_MAP_TAG)
            STR_MAP_XMIN = GetStringToDouble(arr_map(CONST_MAP_XMIN))
            STR_MAP_YMAX = GetStringToDouble(arr_map(CONST_MAP_YMAX))
            STR_MAP_XMAX = GetStringToDouble(arr_map(CONST_MAP_XMAX))
            STR_MAP_YMIN = GetStringToDouble(arr_map(CONST_MAP_YMIN))
            STR_MAP_TITRE_FR = arr_map(CONST_MAP_TITRE_FR)
            STR_MAP_TITRE_ENG = arr_map(CONST_MAP_TITRE_ENG)

            'L'image est lue par un flux (Image.FromFile ne prend pas les chemins avec \ sous Mono), puis copiée et libérée
            STR_MAP_CHEMIN = STR_REPERTOIRE_MAPS & STR_MAP_TAG & ".jpg"
            ' The file is read fully into memory and copied into a new Bitmap, so the image no
            ' longer depends on the stream or the file.
            Using ImageLue As Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(STR_MAP_CHEMIN)))
                MyPictureBox.Image = New Bitmap(ImageLue)
            End Using
            ' A new map starts unzoomed, and the picture is sized to the image's own pixels before
            ' the transposition is computed from them.
            CoeffZoom = 1D
            ClicZoom = 0
            INT_FORMAT_PIX_X = MyPictureBox.Image.Width
            INT_FORMAT_PIX_Y = MyPictureBox.Image.Height
            MyPictureBox.Size = New Size(INT_FORMAT_PIX_X, INT_FORMAT_PIX_Y)
            ChargeTransposition(INT_FORMAT_PIX_X, INT_FORMAT_PIX_Y)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    'Calcule X0, Y0, TXX et TXY pour une image de la taille donnée
    Private Sub ChargeTransposition(ByVal IntLargeur As Integer, ByVal IntHauteur As Integer)
        ' TXX is world units per pixel, and X0 is the pixel column where x is 0. Example:
        ' XMIN=-1000, XMAX=1000, width 2000 gives TXX=1 and X0=1000. Zoom calls this again with
        ' the zoomed size, which shrinks TXX and moves X0 together.
        STR_MAP_TXX = (STR_MAP_XMAX - STR_MAP_XMIN) / IntLargeur
        STR_MAP_X0 = -STR_MAP_XMIN / STR_MAP_TXX
        STR_MAP_TXY = (STR_MAP_YMAX - STR_MAP_YMIN) / IntHauteur
        ' Y0 is the pixel row where y is 0, counted down from the top, where y equals YMAX.
        ' YMAX=500 with TXY=1 gives Y0=500.
        STR_MAP_Y0 = STR_MAP_YMAX / STR_MAP_TXY
    End Sub

    ''' <summary>
    ''' Reads the central and personal databases from disk (unsaved changes are dropped) and the
    ''' types of points, and keeps the highest personal ID of the map.
    ''' </summary>
    Public Sub ChargeBdd()
        DATASET_TYPES_POINTS = AccesData.LireBdd(STR_CHEMIN_TYPES_POINTS)
        DATASET_CENTRALEBDD = AccesData.LireBdd(STR_CHEMIN_CENTRALEBDD)
        DATASET_MYBDD = AccesData.LireBdd(STR_CHEMIN_MYBDD)
        IntIdMaxPerso = 0
        ' Only the current map's personal table is scanned. An empty table leaves 0, so the first
        ' new point gets ID 1. AjoutPoint gives each new point the next ID after this maximum.
        For Each ROW_POINT As DataRow In AccesData.TablePoints(DATASET_MYBDD, STR_MAP_TAG).Rows
            IntIdMaxPerso = Max(IntIdMaxPerso, CInt(ROW_POINT(CONST_POINT_ID)))
        Next
        ' Data was just reloaded from disk, so no unsaved change remains.
        BOOL_MAJ = False
    End Sub

    ''' <summary>
    ''' Puts the map's points on it: those of the ticked databases whose TYPE is in StrFiltrePoints
    ''' (empty means every type). With BoolRecherche, only the titles that contain
    ''' StrFiltreRechercheTitre, listed in DataGridView_Result as well.
    ''' </summary>
    Public Sub AffichePoints(ByVal BoolRecherche As Boolean)
        PictureBox_Map.Controls.Clear()
        Dim IntNo As Integer = 0
        ' Central points are drawn before personal ones. IntNo keeps counting across both, so
        ' result numbers run on without restarting.
        For Each ds As DataSet In New DataSet() {DATASET_CENTRALEBDD, DATASET_MYBDD}
            If (ds Is DATASET_CENTRALEBDD AndAlso Not BoolFiltreUseBddCentrale) OrElse (ds Is DATASET_MYBDD AndAlso Not BoolFiltreUseBddPerso) Then Continue For
            ' A database with no table for this map is skipped instead of raising an error.
            If Not ds.Tables.Contains(STR_MAP_TAG) Then Continue For
            For Each ROW_POINT As DataRow In ds.Tables(STR_MAP_TAG).Rows
                If StrFiltrePoints <> "" AndAlso Not StrFiltrePoints.Contains(" " & ROW_POINT(CONST_POINT_TYPE) & STR_FILTRE_SEPARATEUR) Then Continue For
                ' Result rows are added here only. The grid is not cleared, and the search callers
                ' reset it first through DataGridviewColonnes.
                If BoolRecherche Then
                    If Not TexteLangue(ROW_POINT, "TITRE_").ToUpper.Contains(StrFiltreRechercheTitre) Then Continue For
                    IntNo += 1
                    DataGridView_Result.Rows.Add(IntNo, ROW_POINT(CONST_POINT_ID), ROW_POINT(CONST_POINT_TYPE), ROW_POINT(CONST_POINT_COORDONNEES_X), ROW_POINT(CONST_POINT_COORDONNEES_Y), TexteLangue(ROW_POINT, "TITRE_"))
                End If
                AffichePoint(ROW_POINT)
            Next
        Next
    End Sub

    'Texte d'une colonne (TITRE_ ou COMMENTAIRES_) dans la langue en cours
    Private Function TexteLangue(ByVal ROW_POINT As DataRow, ByVal StrColonne As String) As String
        ' The column name is the prefix plus the language code, for example TITRE_FR. A missing
        ' column throws.
        Return ROW_POINT(StrColonne & INSTANCE_LANGUE.Code_Langue).ToString
    End Function

    'Commentaires dans la langue en cours, ou STR_POINT_SS_COMMENTAIRES s'il n'y en a pas
    Private Function CommentairesPoint(ByVal ROW_POINT As DataRow) As String
        CommentairesPoint = TexteLangue(ROW_POINT, "COMMENTAIRES_")
        If CommentairesPoint = "" Then CommentairesPoint = STR_POINT_SS_COMMENTAIRES
    End Function

    'Icône du type du point (Resource_Points, nommée par le TYPE)
    Private Function IconePoint(ByVal ROW_POINT As DataRow) As Image
        ' ResourceManager.GetObject gives Nothing when no resource has the type's name, and the
        ' icon is then left without an image.
        Return My.Resources.Resource_Points.ResourceManager.GetObject(ROW_POINT(CONST_POINT_TYPE).ToString)
    End Function

    ''' <summary>
    ''' Shows one point as its type's icon; the PictureBox's Tag is the point's row, whose DataSet
    ''' tells the database.
    ''' </summary>
    Public Function AffichePoint(ByVal ROW_POINT As DataRow) As PictureBox
        ' AutoSize makes the control take the icon's size as soon as Image is set. PlacePoint
        ' needs that size to center the icon.
        Dim PICT_POINT As New PictureBox
        PICT_POINT.SizeMode = PictureBoxSizeMode.AutoSize
        PICT_POINT.Image = IconePoint(ROW_POINT)
        ' Later handlers cast Tag back to a DataRow. This is the only link from an icon to its row
        ' and its database.
        PICT_POINT.Tag = ROW_POINT
        PICT_POINT.ContextMenuStrip = ContextMenuStrip_Map
        AddHandler PICT_POINT.MouseEnter, AddressOf Point_MouseEnter
        AddHandler PICT_POINT.MouseLeave, AddressOf Point_MouseLeave
        ' Added to PictureBox_Map's controls, so the location is in picture pixels, and Zoom can
        ' move every icon by walking this collection.
        PictureBox_Map.Controls.Add(PICT_POINT)
        PlacePoint(PICT_POINT)
        Return PICT_POINT
    End Function

    'Place l'icône d'un point au pixel de ses coordonnées (inverse de CoordonneesTr)
    Private Sub PlacePoint(ByVal PICT_POINT As PictureBox)
        Dim ROW_POINT As DataRow = PICT_POINT.Tag
        ' This is the inverse of CoordonneesTr: pixel x = x/TXX + X0 and pixel y = Y0 - y/TXY.
        ' With TXX=TXY=1, X0=1000, Y0=500, the point (500, 300) lands on pixel (1500, 200). The
        ' coordinate is read with GetStringToDouble's culture.
        Dim DblX As Double = GetStringToDouble(ROW_POINT(CONST_POINT_COORDONNEES_X)) / STR_MAP_TXX + STR_MAP_X0
        Dim DblY As Double = STR_MAP_Y0 - GetStringToDouble(ROW_POINT(CONST_POINT_COORDONNEES_Y)) / STR_MAP_TXY
        ' Subtracting half the icon's size centers it on the spot instead of putting its top left
        ' corner there.
        PICT_POINT.Location = New Point(CInt(DblX) - PICT_POINT.Width \ 2, CInt(DblY) - PICT_POINT.Height \ 2)
    End Sub

    Private Sub Point_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim PICT_POINT As PictureBox = sender
            Dim ROW_POINT As DataRow = PICT_POINT.Tag
            PictureBox_Bulle.Image = PICT_POINT.Image
            Label_TitreBulle.Text = TexteLangue(ROW_POINT, "TITRE_")
            Label_DetailBulle.Text = CommentairesPoint(ROW_POINT)
            ' The bubble is placed at the icon's bottom right corner, converted from the icon's
            ' coordinates to screen and then to the form's client area, where the panel is
            ' positioned.
            Panel_InfoBulle.Location = Me.PointToClient(PICT_POINT.PointToScreen(New Point(PICT_POINT.Width, PICT_POINT.Height)))
            Panel_InfoBulle.Visible = True
            Panel_InfoBulle.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Point_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Panel_InfoBulle.Visible = False
    End Sub

    ''OUTILS DE LA TOOLBAR SUR LA MAP
    '-----------------------------------------------------------------------

    Private Sub PictureBox_Map_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Map.MouseDown
        ' Stored on any button press. Deplacer measures drag offsets from this point in picture
        ' coordinates.
        PT_DEPLACER_DEPART = e.Location
    End Sub

    'Outil déplacer : la carte suit la souris tant que le bouton gauche est enfoncé
    Private Sub PictureBox_Map_Deplacer(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Map.MouseMove
        ' AutoScrollPosition reads back negative, so -X is the current scroll. Dragging 10 pixels
        ' right lowers the scroll by 10 and the map follows the mouse. The picture moves with the
        ' scroll, so the pointer returns near the start point and each move applies only the new
        ' offset.
        If STR_CURSORS_EN_COURS_TAG = "T_DEPLACER" AndAlso e.Button = MouseButtons.Left Then
            Panel_Map.AutoScrollPosition = New Point(-Panel_Map.AutoScrollPosition.X - (e.X - PT_DEPLACER_DEPART.X), -Panel_Map.AutoScrollPosition.Y - (e.Y - PT_DEPLACER_DEPART.Y))
        End If
    End Sub

    Private Sub PictureBox_Map_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_Map.MouseClick
        Try
            ' Only the left button uses the tools. The right button is left to context menus.
            If e.Button <> MouseButtons.Left Then Exit Sub
            Select Case STR_CURSORS_EN_COURS_TAG
                Case "T_ZOOM_IN"
                    Zoom(e.Location, True)
                Case "T_ZOOM_OUT"
                    Zoom(e.Location, False)
                ' The default and move tools, or no tool at all, do nothing on click. Moving is
                ' handled in MouseMove.
                Case "T_DEFAUT", "T_DEPLACER", Nothing
                Case Else
                    'Outil point : le tag est le type du point à placer
                    AjoutPoint(e.X, e.Y)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Multiplies (or divides) CoeffZoom by COEFF_ZOOM_PAS, resizes the picture, moves the points
    ''' and keeps the clicked spot under the mouse.
    ''' </summary>
    Private Sub Zoom(ByVal PtClic As Point, ByVal BoolZoomIn As Boolean)
        ' The old coefficient is kept to scale the clicked spot. ClicZoom counts steps in and out
        ' and goes negative after zooming out past the start.
        Dim DecAncienCoeff As Decimal = CoeffZoom
        If BoolZoomIn Then
            CoeffZoom = CoeffZoom * COEFF_ZOOM_PAS
            ClicZoom += 1
        Else
            CoeffZoom = CoeffZoom / COEFF_ZOOM_PAS
            ClicZoom -= 1
        End If
        ' PictureBox_Map.Left and Top are negative when the panel is scrolled, so this gives the
        ' click in the panel's visible area. Example: Left=-300 and a click at x=500 give 200.
        Dim PtPanel As New Point(PtClic.X + PictureBox_Map.Left, PtClic.Y + PictureBox_Map.Top)
        PictureBox_Map.Size = New Size(CInt(INT_FORMAT_PIX_X * CoeffZoom), CInt(INT_FORMAT_PIX_Y * CoeffZoom))
        ' The transposition is recomputed from the zoomed size, and PlacePoint then moves each
        ' icon to its new pixel. The icons keep their size and only their positions scale.
        ChargeTransposition(PictureBox_Map.Width, PictureBox_Map.Height)
        For Each PICT_POINT As PictureBox In PictureBox_Map.Controls
            PlacePoint(PICT_POINT)
        Next
        ' The clicked spot's new place on the picture minus its place in the panel becomes the
        ' scroll. Example: a click at 500 with Left=-300 and CoeffZoom going from 1 to 2 gives
        ' 1000-200=800, so the spot stays 200 pixels into the view.
        Panel_Map.AutoScrollPosition = New Point(CInt(PtClic.X * CoeffZoom / DecAncienCoeff) - PtPanel.X, CInt(PtClic.Y * CoeffZoom / DecAncienCoeff) - PtPanel.Y)
    End Sub

    'Nouveau point personnel du type de l'outil en cours, aux coordonnées cliquées
    Private Sub AjoutPoint(ByVal IntX As Integer, ByVal IntY As Integer)
        ' The clicked pixel becomes world coordinates with dots and one decimal, the same form
        ' used in stored rows.
        Dim arr_coord As Object = Split(CoordonneesTr(IntX, IntY), STR_TAB_SEPARATEUR_COORDS)
        Dim TABLE_POINTS As DataTable = AccesData.TablePoints(DATASET_MYBDD, STR_MAP_TAG)
        Dim ROW_POINT As DataRow = TABLE_POINTS.NewRow
        For Each COLONNE As DataColumn In TABLE_POINTS.Columns
            ' Each column is preset to an empty string so no field is left DBNull when it is later
            ' read with ToString or shown in the editor.
            ROW_POINT(COLONNE) = ""
        Next
        ROW_POINT(CONST_POINT_ID) = IntIdMaxPerso + 1
        ' Stored as the text "false" so that CBool in the context menu reads it as unlocked.
        ROW_POINT(CONST_POINT_VERROU) = "false"
        ' The tool's tag is used as the point type, which also names the icon resource.
        ROW_POINT(CONST_POINT_TYPE) = STR_CURSORS_EN_COURS_TAG
        ROW_POINT(CONST_POINT_COORDONNEES_X) = arr_coord(0)
        ROW_POINT(CONST_POINT_COORDONNEES_Y) = arr_coord(1)
        ROW_POINT(CONST_POINT_LOGIN_INSERT) = My.Settings.User_Login
        ' The row is created but added to the table only when the editor confirms. Cancelling
        ' leaves the table, the maximum ID and BOOL_MAJ unchanged.
        If FormEdition.Editer(ROW_POINT) Then
            TABLE_POINTS.Rows.Add(ROW_POINT)
            IntIdMaxPerso += 1
            AffichePoint(ROW_POINT)
            BOOL_MAJ = True
        End If
    End Sub

    ''MENU CONTEXTUEL D'UN POINT
    '-----------------------------------------------------------------------

    Private Sub ContextMenuStrip_Map_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip_Map.Opening
        Try
            ' The control the menu opened on is kept in PICT_POINT_TO_EDIT, and the item handlers
            ' below act on it.
            PICT_POINT_TO_EDIT = ContextMenuStrip_Map.SourceControl
            Dim ROW_POINT As DataRow = PICT_POINT_TO_EDIT.Tag
            TitreToolStripMenuItem.Text = TexteLangue(ROW_POINT, "TITRE_")
            CoordonneeXToolStripMenuItem.Text = "x : " & ROW_POINT(CONST_POINT_COORDONNEES_X).ToString
            CoordonneeYToolStripMenuItem.Text = "y : " & ROW_POINT(CONST_POINT_COORDONNEES_Y).ToString
            DetailsCommentairesToolStripMenuItem.Text = CommentairesPoint(ROW_POINT)
            LogininsertToolStripMenuItem.Text = ROW_POINT(CONST_POINT_LOGIN_INSERT).ToString
            LoginupdateToolStripMenuItem.Text = ROW_POINT(CONST_POINT_LOGIN_UPDATE).ToString

            'Les points de la base centrale sont en lecture seule
            Dim BoolPerso As Boolean = ROW_POINT.Table.DataSet Is DATASET_MYBDD
            ModifierToolStripMenuItem.Enabled = BoolPerso
            ProposerToolStripMenuItem.Enabled = BoolPerso
            ' A locked point cannot be deleted even when it is personal. CBool reads the stored
            ' "false" or "true" text.
            SupprimerToolStripMenuItem.Enabled = BoolPerso AndAlso Not CBool(ROW_POINT(CONST_POINT_VERROU))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ModifierToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModifierToolStripMenuItem.Click
        Try
            Dim ROW_POINT As DataRow = PICT_POINT_TO_EDIT.Tag
            ' The updating login is recorded only when the edit is confirmed. The icon and
            ' position are refreshed because the type or coordinates may have changed.
            If FormEdition.Editer(ROW_POINT) Then
                ROW_POINT(CONST_POINT_LOGIN_UPDATE) = My.Settings.User_Login
                PICT_POINT_TO_EDIT.Image = IconePoint(ROW_POINT)
                PlacePoint(PICT_POINT_TO_EDIT)
                BOOL_MAJ = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SupprimerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SupprimerToolStripMenuItem.Click
        Try
            Dim ROW_POINT As DataRow = PICT_POINT_TO_EDIT.Tag
            ' The row is removed from its table, not just marked as deleted. The icon is then
            ' taken off the map and disposed.
            ROW_POINT.Table.Rows.Remove(ROW_POINT)
            PictureBox_Map.Controls.Remove(PICT_POINT_TO_EDIT)
            PICT_POINT_TO_EDIT.Dispose()
            ' The bubble was shown when the pointer entered this icon, and it is hidden because
            ' the icon is gone.
            Panel_InfoBulle.Visible = False
            BOOL_MAJ = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Proposes the personal point to the web service with the account of the settings. The
    ''' answer is the proposal's number when accepted, -1 for a wrong login or password, 0 when the
    ''' point is refused.
    ''' </summary>
    Private Sub ProposerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProposerToolStripMenuItem.Click
        Try
            Dim ROW_POINT As DataRow = PICT_POINT_TO_EDIT.Tag
            Dim IntTypeId As Integer = 0
            ' The point's TYPE tag is matched against TAG in the types table to get TPT_ID. When
            ' several rows match, the last one wins. When none matches, 0 is sent.
            For Each ROW_TYPE As DataRow In DATASET_TYPES_POINTS.Tables(0).Rows
                If ROW_TYPE("TAG").ToString = ROW_POINT(CONST_POINT_TYPE).ToString Then IntTypeId = CInt(ROW_TYPE("TPT_ID"))
            Next
            Dim WS As New WsPointUser.WsPointUser
            ' The map ID is sent as an integer parsed from STR_MAP_ID, and the point's own
            ' personal ID is the last argument.
            Dim IntResultat As Integer = CInt(WS.AjoutPoint("", My.Settings.User_Login, My.Settings.User_Pwd, CInt(STR_MAP_ID), IntTypeId, _
                ROW_POINT(CONST_POINT_COORDONNEES_X).ToString, ROW_POINT(CONST_POINT_COORDONNEES_Y).ToString, _
                ROW_POINT(CONST_POINT_TITRE_FR).ToString, ROW_POINT(CONST_POINT_TITRE_ENG).ToString, _
                ROW_POINT(CONST_POINT_COMMENTAIRES_FR).ToString, ROW_POINT(CONST_POINT_COMMENTAIRES_ENG).ToString, _
                True, False, False, Now, CInt(ROW_POINT(CONST_POINT_ID))))
            Select Case IntResultat
                Case Is > 0
                    MsgBox(INSTANCE_LANGUE.Edition_Ok_AjoutWeb)
                Case -1
                    MsgBox(INSTANCE_LANGUE.Edition_Erreur_Identification)
                ' This covers 0 and any negative value other than -1.
                Case Else
                    MsgBox(INSTANCE_LANGUE.Edition_Erreur_AjoutWeb)
            End Select
        Catch ex As Exception
            ' A failed call to the service, or a result that cannot be converted, shows the same
            ' refusal message followed by the error text.
            MsgBox(INSTANCE_LANGUE.Edition_Erreur_AjoutWeb & vbCrLf & ex.Message)
        End Try
    End Sub


End Class
