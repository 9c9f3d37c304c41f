Imports System.Web.Services
Partial Public Class FormMaster
    Inherits System.Windows.Forms.Form

    '------------------------------------------------------------
    'GESTION_VARIABLES_FORMMASTER_TOOLBAR.VB
    '------------------------------------------------------------
    'ChargeLangue()
    Public Sub ChargeLangue(ByVal STR_LANGUE As String)
        'CHARGE LES TEXTE EN FONCTION DE LA LANGUE CHOISIE :
        INSTANCE_LANGUE.ChargeLangue(STR_LANGUE)
        'ON DÉFINIT LES VARIABLES :
        STR_POINT_SS_COMMENTAIRES = INSTANCE_LANGUE.Map_PasCommentaires
        'DEFINIT LE CONTEXTE MENU
        InformationsToolStripMenuItem.Text = INSTANCE_LANGUE.ContextmenuMap_Informations
        ' These assignments read from INSTANCE_LANGUE after its ChargeLangue call above, so they
        ' pick up the newly loaded language. Calling this method again relabels every control in
        ' place.
        ModifierToolStripMenuItem.Text = INSTANCE_LANGUE.ContextmenuMap_Modifier
        SupprimerToolStripMenuItem.Text = INSTANCE_LANGUE.ContextmenuMap_Supprimer
        FermerToolStripMenuItem.Text = INSTANCE_LANGUE.ContextmenuMap_Fermer
        CommentairesToolStripMenuItem.Text = INSTANCE_LANGUE.ContextmenuMap_Commentaires
        ProposeParToolStripMenuItem.Text = INSTANCE_LANGUE.ContextmenuMap_AjouterPar
        MisaJourParToolStripMenuItem.Text = INSTANCE_LANGUE.ContextmenuMap_MajPar
        Dim STR_DECALAGE As String = "       " 'sert juste a décaler un peu pour la lisibilité dans la liste de filtre
        'DEFINITION DES VARIABLES DE LA LISTE DE FILTRE
        TabPage_Cartes.Text = INSTANCE_LANGUE.ListeCartesFiltres_CartesTitre
        TabPage_Filtres.Text = INSTANCE_LANGUE.ListeCartesFiltres_FiltresTitre
        TabPage_Recherche.Text = INSTANCE_LANGUE.ListeCartesFiltres_RechercheTitre
        Label_Bdd.Text = INSTANCE_LANGUE.ListeCartesFiltres_Bdd
        CheckBox_BddCentrale.Text = INSTANCE_LANGUE.ListeCartesFiltres_BddCentrale
        CheckBox_BddPerso.Text = INSTANCE_LANGUE.ListeCartesFiltres_BddPerso
        Label_Rechercher.Text = INSTANCE_LANGUE.ListeCartesFiltres_Rechercher
        Button_Initialiser.Text = INSTANCE_LANGUE.ListeCartesFiltres_Initialiser
        Button_Chercher.Text = INSTANCE_LANGUE.ListeCartesFiltres_Chercher
        Label_Cartes_Topo.Text = INSTANCE_LANGUE.ListeCartesFiltres_CartesTopographiques
        Label_Legende.Text = INSTANCE_LANGUE.ListeCartesFiltres_Legende
        Label_Filtre.Text = INSTANCE_LANGUE.ListeCartesFiltres_Filtre
        ' Only the point-type labels get the leading spaces. The headings set above do not, which
        ' makes the point types appear indented under them.
        Label_Point_Control.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Control
        Label_Balise.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Balise
        Label_Autre.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Autres
        Label_Bataille.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Bataille
        Label_Cantine.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Cantine
        Label_Embarquement.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Embarquement
        Label_Hopital.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Hopital
        Label_Ingenierie.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Ingenierie
        Label_Vente_Medical.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Vendeur_Medical
        Label_Vente_Generale.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Vendeur_General
        Label_Vente_Armure.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Vendeur_Armure
        Label_Vente_Arme.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Vendeur_Arme
        Label_Teleporteur.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Teleporteur
        Label_Surplus_Militaire.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_SurplusMilitaire
        Label_Site.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Site
        Label_Mission.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Mission
        Label_Logo.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Logo
        Label_Portail.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Portail
        Label_Instructeur.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Instructeur
        Label_Instance.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Instance
        Label_Alien.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Alien
        Label_Bete.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Bete
        Label_Bete_Boss.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Bete_Boss
        Label_Alien_Boss.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Alien_Boss
        Label_Canon.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Canon
        Label_Cible_Quete.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Cible_Quete
        Label_Info_Zone.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Info_Zone
        Label_Vehicule.Text = STR_DECALAGE & INSTANCE_LANGUE.Point_Vehicule
        ButtonAppliquer.Text = INSTANCE_LANGUE.ListeCartesFiltres_AppliquerFiltres
        ButtonCocher.Text = INSTANCE_LANGUE.ListeCartesFiltres_DecocherTous
        'DEFINITION DES VARIABLES DU MENU FICHIER
        FichierToolStripMenuItem.Text = INSTANCE_LANGUE.Menu_Fichier
        EnregistrerToolStripMenuItem.Text = INSTANCE_LANGUE.Menu_Enregistrer
        QuitterToolStripMenuItem.Text = INSTANCE_LANGUE.Menu_Quitter
        'DEFINITION DES VARIABLES DU MENU OPTIONS
        OptionsToolStripMenuItem.Text = INSTANCE_LANGUE.Menu_Options
        ParametresToolStripMenuItem.Text = INSTANCE_LANGUE.Menu_Parametres
        'DEFINITION DES VARIABLES DU MENU AIDE
        AideToolStripMenuItem.Text = INSTANCE_LANGUE.Menu_Aide
        AProposToolStripMenuItem.Text = INSTANCE_LANGUE.Menu_APropos
        'DEFINITION DES VARIABLES DU COPYRIGHT
        CopyrightToolStripStatusLabel.Text = INSTANCE_LANGUE.Menu_Copyright
        'DEFINITION DES VARIABLES DE LA TOOLBAR
        Pt_Default.Text = INSTANCE_LANGUE.Point_Selection
        ' Each toolbar button gets its translated text and a fixed tag side by side. The tag is
        ' what SetCursor stores as the active tool, so renaming a tag changes the value other code
        ' sees for that tool.
        Pt_Default.Tag = "T_DEFAUT"
        Pt_DragAndDrop.Text = INSTANCE_LANGUE.Point_Deplacer
        Pt_DragAndDrop.Tag = "T_DEPLACER"
        Pt_Zoom_In.Text = INSTANCE_LANGUE.Point_Zoom_In
        Pt_Zoom_In.Tag = "T_ZOOM_IN"
        Pt_Zoom_Out.Text = INSTANCE_LANGUE.Point_Zoom_Out
        Pt_Zoom_Out.Tag = "T_ZOOM_OUT"
        ' Toolbar buttons reuse the same Point_ texts as the filter labels above, so one language
        ' entry names a point type in both places.
        Pt_Logo.Text = INSTANCE_LANGUE.Point_Logo
        Pt_Logo.Tag = "LOGO"
        ' This button's text comes from Point_Mission but its tag is QUETE. The text key and the
        ' tag are not named alike, so match tools by tag rather than by text key.
        Pt_Quete.Text = INSTANCE_LANGUE.Point_Mission
        Pt_Quete.Tag = "QUETE"
        Pt_Site.Text = INSTANCE_LANGUE.Point_Site
        Pt_Site.Tag = "SITE"
        Pt_Instance.Text = INSTANCE_LANGUE.Point_Instance
        Pt_Instance.Tag = "INSTANCE"
        Pt_Autres.Text = INSTANCE_LANGUE.Point_Autres
        Pt_Autres.Tag = "AUTRES"
        Pt_Balise.Text = INSTANCE_LANGUE.Point_Balise
        Pt_Balise.Tag = "BALISE"
        Pt_Bataille.Text = INSTANCE_LANGUE.Point_Bataille
        Pt_Bataille.Tag = "BATAILLE"
        Pt_Cantine.Text = INSTANCE_LANGUE.Point_Cantine
        Pt_Cantine.Tag = "CANTINE"
        Pt_Control.Text = INSTANCE_LANGUE.Point_Control
        Pt_Control.Tag = "CONTROL"
        Pt_Embarquement.Text = INSTANCE_LANGUE.Point_Embarquement
        Pt_Embarquement.Tag = "EMBARQUEMENT"
        Pt_Hopital.Text = INSTANCE_LANGUE.Point_Hopital
        Pt_Hopital.Tag = "HOPITAL"
        Pt_Ingenierie.Text = INSTANCE_LANGUE.Point_Ingenierie
        Pt_Ingenierie.Tag = "INGENIERIE"
        Pt_Instructeur.Text = INSTANCE_LANGUE.Point_Instructeur
        Pt_Instructeur.Tag = "INSTRUCTEUR"
        Pt_Portail.Text = INSTANCE_LANGUE.Point_Portail
        Pt_Portail.Tag = "PORTAIL"
        Pt_Teleporteur.Text = INSTANCE_LANGUE.Point_Teleporteur
        Pt_Teleporteur.Tag = "TELEPORTEUR"
        Pt_Vendeur_Armure.Text = INSTANCE_LANGUE.Point_Vendeur_Armure
        Pt_Vendeur_Armure.Tag = "VENDEUR_ARMURE"
        Pt_Vendeur_Arme.Text = INSTANCE_LANGUE.Point_Vendeur_Arme
        Pt_Vendeur_Arme.Tag = "VENDEUR_ARME"
        Pt_SurplusMilitaire.Text = INSTANCE_LANGUE.Point_SurplusMilitaire
        Pt_SurplusMilitaire.Tag = "SURPLUS_MILITAIRE"
        Pt_Vendeur_General.Text = INSTANCE_LANGUE.Point_Vendeur_General
        Pt_Vendeur_General.Tag = "VENDEUR_GENERAL"
        Pt_Vendeur_Medical.Text = INSTANCE_LANGUE.Point_Vendeur_Medical
        Pt_Vendeur_Medical.Tag = "VENDEUR_MEDICAL"
        Pt_Alien.Text = INSTANCE_LANGUE.Point_Alien
        Pt_Alien.Tag = "ALIEN"
        Pt_Alien_Boss.Text = INSTANCE_LANGUE.Point_Alien_Boss
        Pt_Alien_Boss.Tag = "ALIEN_BOSS"
        Pt_Bete.Text = INSTANCE_LANGUE.Point_Bete
        Pt_Bete.Tag = "BETE"
        Pt_Bete_Boss.Text = INSTANCE_LANGUE.Point_Bete_Boss
        Pt_Bete_Boss.Tag = "BETE_BOSS"
        Pt_Canon.Text = INSTANCE_LANGUE.Point_Canon
        Pt_Canon.Tag = "CANON"
        Pt_Info_Zone.Text = INSTANCE_LANGUE.Point_Info_Zone
        Pt_Info_Zone.Tag = "INFO_ZONE"
        Pt_Vehicule.Text = INSTANCE_LANGUE.Point_Vehicule
        Pt_Vehicule.Tag = "VEHICULE"
        Pt_Cible_Quete.Text = INSTANCE_LANGUE.Point_Cible_Quete
        Pt_Cible_Quete.Tag = "CIBLE_QUETE"
    End Sub
    'ActiveToolBar()
    Public Sub ActiveToolBar(ByVal value As Boolean)
        ' An exception part way through leaves the earlier buttons switched and the later ones
        ' not. It also skips the cursor reset at the end.
        Try
            ' Pt_Default is not in this list, so the selection tool stays clickable even while
            ' every other toolbar button is disabled.
            Pt_Zoom_In.Enabled = value
            Pt_Zoom_Out.Enabled = value
            Pt_DragAndDrop.Enabled = value
            Pt_Logo.Enabled = value
            Pt_Quete.Enabled = value
            Pt_Site.Enabled = value
            Pt_Instance.Enabled = value
            Pt_Autres.Enabled = value
            Pt_Balise.Enabled = value
            Pt_Bataille.Enabled = value
            Pt_Cantine.Enabled = value
            Pt_Control.Enabled = value
            Pt_Embarquement.Enabled = value
            Pt_Hopital.Enabled = value
            Pt_Ingenierie.Enabled = value
            Pt_Instructeur.Enabled = value
            Pt_Portail.Enabled = value
            Pt_Teleporteur.Enabled = value
            Pt_Vendeur_Armure.Enabled = value
            Pt_Vendeur_Arme.Enabled = value
            Pt_Vendeur_Medical.Enabled = value
            Pt_Vendeur_General.Enabled = value
            Pt_SurplusMilitaire.Enabled = value
            Pt_Alien.Enabled = value
            Pt_Alien_Boss.Enabled = value
            Pt_Bete.Enabled = value
            Pt_Bete_Boss.Enabled = value
            Pt_Canon.Enabled = value
            Pt_Cible_Quete.Enabled = value
            Pt_Info_Zone.Enabled = value
            Pt_Vehicule.Enabled = value

            'si on desactive la toolbar cela veut dire qu'on ferme la carte
            'ce ferme deplace la souris on rerend donc la main
            'c est le FORMRECHERCHE qui ferme la carte.
            Me.Cursor = Cursors.Default
            ' This runs on both enabling and disabling, so either call leaves the form on the
            ' default cursor with the selection tool recorded as active.
            SetCursor(Pt_Default)
        Catch ex As Exception
            ' The error is only displayed and not rethrown, so the caller carries on as if the
            ' toolbar had been switched.
            MsgBox(ex.Message)
        End Try
    End Sub
    'SetCursor()
    Public Sub SetCursor(ByVal myToolStripButton As System.Windows.Forms.ToolStripButton)
        'ON Determine quel est la derniere CURSOR CLIQUE
        Try
            ' Me.Cursor is read here, so every caller must assign the new cursor before calling
            ' this method. The handlers do it in that order. When a cursor file fails to load, the
            ' exception is raised before this call, so the previously recorded tool stays in
            ' place. The replaced tool's cursor was loaded from its file and is released here.
            If CURSOR_EN_COURS IsNot Nothing AndAlso CURSOR_EN_COURS IsNot Me.Cursor AndAlso CURSOR_EN_COURS IsNot Cursors.Default Then CURSOR_EN_COURS.Dispose()
            CURSOR_EN_COURS = Me.Cursor
            ' The title is copied when the tool is picked. After a later language reload it keeps
            ' the old wording until another tool is clicked.
            STR_CURSORS_EN_COURS_TITRE = myToolStripButton.Text
            ' The tag identifies the active tool, not the text. Tags are fixed strings set in
            ' ChargeLangue and stay the same in every language, while the text changes with each
            ' language load.
            STR_CURSORS_EN_COURS_TAG = CStr(myToolStripButton.Tag)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Selects the plain selection tool. ActiveToolBar also falls back to this same button.
    ''' </summary>
    Private Sub Pt_Default_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Default.Click
        Try
            ' Cursors.Default is a system cursor. The selection tool therefore does not depend on
            ' the cursor folder, unlike the other tools.
            Me.Cursor = Cursors.Default
            ' sender arrives as Object and is narrowed to ToolStripButton at this call. A sender
            ' of any other type throws here, and the Catch below only shows the message.
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Pan tool. Its cursor comes from draganddrop.cur in the cursor folder.
    ''' </summary>
    Private Sub Pt_DragAndDrop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_DragAndDrop.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "draganddrop.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Zoom-out tool, using zoom_out.cur. Each click builds a new Cursor from the file.
    ''' </summary>
    Private Sub Pt_Zoom_Out_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Zoom_Out.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "zoom_out.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Zoom-in tool, using zoom_in.cur. If the file fails to load, the previous tool remains
    ''' recorded.
    ''' </summary>
    Private Sub Pt_Zoom_In_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Zoom_In.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "zoom_in.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Point-placement tool. This handler and the similar ones below differ only in the button they
    ''' handle, so the recorded tag is what tells the point type.
    ''' </summary>
    Private Sub Pt_Logo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Logo.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Quete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Quete.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Site_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Site.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Instance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Instance.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Bataille_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Bataille.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Balise_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Balise.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Control_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Control.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Ingenierie_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Ingenierie.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Hopital_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Hopital.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Cantine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Cantine.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Instructeur_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Instructeur.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Vendeur_Armure_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Vendeur_Armure.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Vendeur_Arme_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Vendeur_Arme.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Vendeur_General_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Vendeur_General.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Vendeur_Medical_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Vendeur_Medical.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Embarquement_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Embarquement.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Portail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Portail.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Autres_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Autres.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Teleporteur_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Teleporteur.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_SurplusMilitaire_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_SurplusMilitaire.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Bete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Bete.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pt_Alien_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pt_Alien.Click
        Try
            'YOU CAN STORE CUSTOM .CUR FILES FROM A FOLDER :
            Me.Cursor = New Cursor(STR_REPERTOIRE_CURSORS & "point.cur")
            SetCursor(sender)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
