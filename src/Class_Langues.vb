''' <summary>
''' Holds every caption, message and label the program shows, as public string fields, and fills
''' them all with either French or English text in a single call to ChargeLangue. Until ChargeLangue
''' has run, each field is still Nothing, so an instance must be loaded before any window reads a
''' caption from it. Each call picks one branch, stores the language code and then overwrites every
''' text field. Calling it again on the same instance therefore swaps the whole table to the other
''' language at once. The fields are grouped by the window or feature whose texts they carry, and
''' both branches assign the same fields group by group.
''' </summary>
Public Class Class_Langues
#Region "Variables Publiques de la classe"
    'Normal / Updater
    Public Code_Langue As String                ' FR pour france et ENG pour english
    ''' <summary>
    ''' Texts for the two update checks. The fields ending in Soft word the check for a newer
    ''' program, and the rest word the check for a newer central database. Most steps come as an
    ''' in-progress text ending in 'En cours' or 'Ongoing', followed by found, already up to date,
    ''' cancelled, error or completed texts for the same step.
    ''' </summary>
    Public UpdaterCliqueMaj As String
    Public UpdaterMajVerif As String
    Public UpdaterMajTrouve As String
    Public UpdaterMajAJour As String
    Public UpdaterMajTelecharger As String
    Public UpdaterMajAnnuler As String
    Public UpdaterMajErreur As String
    Public UpdaterMajTermine As String
    Public UpdaterMajContinuer As String
    Public UpdaterMajSauver As String
    Public UpdaterMajTelechargementEnCours As String
    Public UpdaterMajTelechargementTermine As String
    ''' <summary>
    ''' Proxy captions used within the update flow. They carry the same words as the Param_Proxy
    ''' fields below but are separate fields, so editing one set leaves the other as it was.
    ''' </summary>
    Public UpdaterProxyConfigurer As String
    Public UpdaterProxyVerifmaj As String
    Public UpdaterProxyUse As String
    Public UpdaterProxyUtilisateur As String
    Public UpdaterProxyPwd As String
    Public UpdaterProxyUrl As String
    Public UpdaterProxyPort As String
    Public UpdaterProxyDomaine As String
    ''' <summary>
    ''' The program-update texts are declared after the database ones, but ChargeLangue sets them in
    ''' its own order in each branch; since each line sets an independent field, that order has no
    ''' effect on the result.
    ''' </summary>
    Public UpdaterMajVerifSoft As String
    Public UpdaterMajTrouveSoft As String
    Public UpdaterMajAJourSoft As String
    Public UpdaterMajTelechargerSoft As String
    Public UpdaterMajAnnulerSoft As String
    Public UpdaterMajErreurSoft As String
    Public UpdaterMajNetSoft As String
    ''' <summary>
    ''' Progress texts for cleaning and saving the personal database, declared as in-progress and
    ''' finished pairs.
    ''' </summary>
    Public UpdaterNettoyageBddPerso As String
    Public UpdaterNettoyageBddPersoTermine As String
    Public UpdaterSauvegardeBddPerso As String
    Public UpdaterSauvegardeBddPersoTermine As String
    'Parametres
    Public Param_SelectLangue As String
    Public Param_SelectLangueFr As String
    Public Param_SelectLangueEng As String
    Public Param_User_Login As String
    Public Param_User_Pwd As String
    Public Param_ProxyUse As String
    Public Param_ProxyUtilisateur As String
    Public Param_ProxyPwd As String
    Public Param_ProxyUrl As String
    Public Param_ProxyPort As String
    Public Param_ProxyDomaine As String
    ''' <summary>
    ''' Notice shown after the language choice changes. This class keeps no reference to any window,
    ''' so loading a new language here does not by itself change captions already placed on open
    ''' forms.
    ''' </summary>
    Public Param_SelectLangueMessage As String
    ''' <summary>
    ''' Both languages keep a leading space in this title (' Paramètres' and ' Parameters'), so the
    ''' space belongs to the value and should be kept when editing the text.
    ''' </summary>
    Public Param_TitreFenetre As String
    Public Param_Annuler As String
    Public Param_Enregistrer As String
    ''' <summary>
    ''' Section headings of the settings window: software, internet account and proxy, going by
    ''' their texts.
    ''' </summary>
    Public Param_CfgLogiciel As String
    Public Param_CfgCptInternet As String
    Public Param_CfgProxy As String
    'Menu général
    Public Menu_Fichier As String 'Menu - Onglet principal de la barre des menus
    Public Menu_Enregistrer As String 'Menu : Fichier - Enregistrer
    Public Menu_EnregsitrerSous As String 'Menu : Fichier - Enregistrer Sous
    Public Menu_Importer As String 'Menu : Fichier - Importer
    Public Menu_Quitter As String 'Menu : Fichier - Quitter
    Public Menu_Affichage As String 'Menu - Onglet principal
    Public Menu_BoiteAOutils As String 'Menu : Affichage - Boite à Outils
    Public Menu_ListeCartesFiltres As String 'Menu : Affichage - Cartes et Filtres
    Public Menu_Options As String 'Menu - Onglet principal
    Public Menu_Parametres As String 'Menu : Options - Parametres
    Public Menu_Aide As String 'Menu - Onglet principal
    Public Menu_APropos As String 'Menu : Aide - A Propos
    Public Menu_Copyright As String 'Copyright De la  fenetre A Propos de ....
    'Fichier Xml
    Public FichierXml As String 'Nom du fichier xml
    ''' <summary>
    ''' Unlike most fields, this one holds a file name rather than a caption, and its value depends
    ''' on the language: Base_Personnelle.xml after a French load and Personal_Database.xml after an
    ''' English one. Any code that builds the personal database path from it therefore reaches a
    ''' different file once the language changes.
    ''' </summary>
    Public FichierNomXml As String 'Nom neutre de la bdd locale
    ''' <summary>
    ''' Outcome texts for an import: one for a source with no points to bring in, and one for a
    ''' finished import.
    ''' </summary>
    Public FichierVide As String
    Public FichierImportTermine As String
    ' Liste des points
    Public Point_Selection As String
    Public Point_Deplacer As String
    Public Point_Zoom_Out As String
    Public Point_Zoom_In As String
    Public Point_Logo As String
    Public Point_Mission As String
    Public Point_Bataille As String
    Public Point_Instance As String
    Public Point_Site As String
    Public Point_Balise As String
    Public Point_Control As String
    Public Point_Ingenierie As String
    Public Point_Instructeur As String
    Public Point_Vendeur_Armure As String
    Public Point_Vendeur_Arme As String
    Public Point_Vendeur_Medical As String
    Public Point_Vendeur_General As String
    Public Point_Hopital As String
    Public Point_Autres As String
    Public Point_Cantine As String
    Public Point_Embarquement As String
    Public Point_Portail As String
    Public Point_Teleporteur As String
    Public Point_SurplusMilitaire As String
    Public Point_Alien As String
    ''' <summary>
    ''' The boss variants have captions of their own rather than being built from the base creature
    ''' captions, so renaming 'Alien' or 'Bête' does not rename their boss entries.
    ''' </summary>
    Public Point_Alien_Boss As String
    Public Point_Bete As String
    Public Point_Bete_Boss As String
    Public Point_Canon As String
    Public Point_Cible_Quete As String
    Public Point_Info_Zone As String
    Public Point_Vehicule As String
    ' Liste des information dans Map
    Public Map_ModeEdition As String
    Public Map_ModeVisualisation As String
    Public Map_Coordonnees As String
    Public Map_MessageSauvegarde As String
    Public Map_MessageVerrouiller As String
    Public Map_PasCommentaires As String
    'Lorsque l'on fait click droit sur la map
    Public ContextmenuMap_Informations As String
    Public ContextmenuMap_Modifier As String
    Public ContextmenuMap_Supprimer As String
    Public ContextmenuMap_ProposerAjoutWeb As String
    Public ContextmenuMap_ProposerModifWeb As String
    Public ContextmenuMap_Fermer As String
    Public ContextmenuMap_Commentaires As String
    ''' <summary>
    ''' Both prefixes end with a colon and a space in each language, so a name appended directly
    ''' after them is already separated from the label.
    ''' </summary>
    Public ContextmenuMap_AjouterPar As String
    Public ContextmenuMap_MajPar As String
    ' Liste des information dans ListeCartesFiltres.vb
    Public ListeCartesFiltres_CartesTitre As String
    Public ListeCartesFiltres_FiltresTitre As String
    Public ListeCartesFiltres_RechercheTitre As String
    Public ListeCartesFiltres_CartesTopographiques As String
    Public ListeCartesFiltres_EnChargement As String
    ''' <summary>
    ''' Question asked before another map is loaded while one with unsaved changes is open. It is
    ''' worded so that answering yes continues the load and loses those changes.
    ''' </summary>
    Public ListeCartesFiltres_MessageChargement As String
    Public ListeCartesFiltres_Legende As String
    Public ListeCartesFiltres_Filtre As String
    Public ListeCartesFiltres_AppliquerFiltres As String
    Public ListeCartesFiltres_CocherTous As String
    Public ListeCartesFiltres_DecocherTous As String
    ''' <summary>
    ''' Database selector captions: a group label followed by the central and personal choices.
    ''' </summary>
    Public ListeCartesFiltres_Bdd As String
    Public ListeCartesFiltres_BddCentrale As String
    Public ListeCartesFiltres_BddPerso As String
    Public ListeCartesFiltres_Rechercher As String
    Public ListeCartesFiltres_Initialiser As String
    Public ListeCartesFiltres_Chercher As String
    Public ListeCartesFiltres_TitreColonne As String
    'Chargement en cours
    Public Chargement_Chargement As String
    Public Chargement_Sauvegarde As String
    Public Chargement_Importer As String
    Public Chargement_VerificationMajBdd As String
    ' A Propos
    Public APropos_TitreFenetre As String
    Public APropos_Description As String
    'Edition
    Public Edition_TitreFenetre As String
    Public Edition_TitreFenetre_AjoutWeb As String
    Public Edition_TitreFenetre_MajWeb As String
    Public Edition_Verrouiller As String
    Public Edition_Coordonnees As String
    Public Edition_TypeDePoint As String
    Public Edition_Supprimer As String
    Public Edition_Annuler As String
    Public Edition_Valider As String
    Public Edition_Titre As String
    Public Edition_Commentaires As String
    ''' <summary>
    ''' Labels for the French and English inputs. Both are assigned in each language, so the editor
    ''' shows both inputs whichever language is loaded.
    ''' </summary>
    Public Edition_Francais As String
    Public Edition_Anglais As String
    Public Edition_ProposerAjoutWeb As String
    Public Edition_ProposerSuppressionWeb As String
    Public Edition_ProposerModifWeb As String
    Public Edition_EnvoiEnCours As String
    ''' <summary>
    ''' Reported when the web send is refused over login or password. It is kept separate from the
    ''' per-action error texts that follow, which cover a failed add, update or delete.
    ''' </summary>
    Public Edition_Erreur_Identification As String
    Public Edition_Erreur_AjoutWeb As String
    Public Edition_Ok_AjoutWeb As String
    Public Edition_Erreur_MajWeb As String
    Public Edition_Ok_MajWeb As String
    Public Edition_Erreur_SuppressionWeb As String
    Public Edition_Ok_SuppressionWeb As String
    'Importer
    Public Importer_TitreFenetre As String
    Public Importer_LibelleXmlAImporter As String
    Public Importer_Parcourir As String
    Public Importer_Annuler As String
    Public Importer_Importer As String
    ''' <summary>
    ''' Captions for the new-only and duplicate-only views of the imported coordinates. The view
    ''' that shows all of them is captioned by Importer_ToutesCoordonnes.
    ''' </summary>
    Public Importer_NouvellesCoordonnees As String
    Public Importer_DoublonsCoordonnees As String
    Public Importer_ToutesCoordonnes As String
    Public Importer_CorrespondancesDouclonsCoordonnees As String
    Public Importer_ColonneCarte As String
    Public Importer_ColonneTitreFr As String
    Public Importer_ColonneTitreEng As String
#End Region

#Region "Charger la langue"
    ''' <summary>
    ''' Fills every public text field for one language. Any code other than FR or ENG falls back to
    ''' French, so after the call Code_Langue is always FR or ENG and no field is still Nothing. A
    ''' later call overwrites every field again, which lets one instance switch language. Strings
    ''' read from the fields before such a call keep their old text, because each assignment
    ''' replaces the field's reference and does not alter the earlier string.
    ''' </summary>
    Public Sub ChargeLangue(ByVal CodeLangue As String)
        ' Normalises the code before the Select Case so that exactly one branch runs. For example,
        ' 'DE' differs from both 'FR' and 'ENG', so it becomes 'FR'. A Nothing argument compares
        ' as an empty string in Visual Basic, so it too differs from both and falls back to
        ' French. Without this line, such a code would match no Case, and every field would keep
        ' its previous value.
        If CodeLangue <> "FR" And CodeLangue <> "ENG" Then CodeLangue = "FR"
        ' There is no Case Else, because the line above leaves only two possible codes. The rule
        ' that follows is that each branch must assign the full set of fields. A field left out of
        ' one branch would stay Nothing on a first load in that language, or keep the other
        ' language's text after a switch.
        Select Case CodeLangue
            Case "FR"
                ' Set from the normalised value, not from the raw argument. With 'DE' passed in,
                ' Code_Langue reads 'FR', so code that checks it sees the language that was
                ' actually loaded.
                Me.Code_Langue = "FR"
                ' Updater / Normal
                Me.UpdaterCliqueMaj = "Pensez à vérifier les mises à jour..."
                Me.UpdaterMajVerifSoft = "Vérification existance de mise à jour de logiciel... En cours"
                Me.UpdaterMajVerif = "Vérification existance de mise à jour de base centrale... En cours"
                Me.UpdaterMajTrouveSoft = "Mise à jour logiciel... Trouvée"
                Me.UpdaterMajTrouve = "Mise à jour de base centrale... Trouvée"
                Me.UpdaterMajAJour = "Mise à jour de base centrale... Déjà à jour"
                ' Worded as a yes/no question about downloading the newer central database. Its
                ' counterpart for the program update is UpdaterMajTelechargerSoft.
                Me.UpdaterMajTelecharger = "Une mise a jour de bdd plus récente est disponible. Souhaitez-vous la télécharger ?"
                Me.UpdaterMajAnnuler = "Mise à jour de base centrale... Annulée"
                Me.UpdaterMajErreur = "Vérification existance de mise à jour de base centrale... Erreur"
                Me.UpdaterMajTermine = "Mise à jour de la base centrale terminée"
                Me.UpdaterMajContinuer = "Continuer"
                Me.UpdaterMajSauver = "Sauvegarde de l'ancienne base centrale... En Cours"
                Me.UpdaterMajTelechargementEnCours = "Téléchargement de la nouvelle base centrale... En cours"
                Me.UpdaterMajTelechargementTermine = "Téléchargement de la nouvelle base centrale... Terminée"
                Me.UpdaterProxyConfigurer = "Configuration Proxy"
                Me.UpdaterProxyVerifmaj = "Vérifier Mise à Jour"
                Me.UpdaterProxyUse = "Utiliser Proxy"
                Me.UpdaterProxyUtilisateur = "Utilisateur"
                Me.UpdaterProxyPwd = "Mot de passe"
                Me.UpdaterProxyUrl = "Url Proxy"
                Me.UpdaterProxyPort = "Port"
                Me.UpdaterProxyDomaine = "Domaine"
                Me.UpdaterMajAJourSoft = "Mise à jour logiciel... Déjà à jour"
                Me.UpdaterMajTelechargerSoft = "Une mise a jour de TrExplorer plus récente est disponible. Souhaitez-vous la télécharger ?"
                Me.UpdaterMajAnnulerSoft = "Mise à jour logiciel... Annulée"
                Me.UpdaterMajErreurSoft = "Vérification existance de mise à jour de logiciel... Erreur"
                Me.UpdaterMajNetSoft = "Ouverture de votre navigateur web vers carto.example... En cours"
                Me.UpdaterNettoyageBddPerso = "Nettoyage de votre base personnelle... En cours"
                Me.UpdaterNettoyageBddPersoTermine = "Nettoyage de votre base personnelle... Terminé"
                Me.UpdaterSauvegardeBddPerso = "Enregistrement de votre base personnelle... En cours"
                Me.UpdaterSauvegardeBddPersoTermine = "Enregistrement de votre base personnelle... Terminé"
                'Parametres
                Me.Param_SelectLangue = "Selection langue"
                Me.Param_SelectLangueFr = "Français"
                Me.Param_SelectLangueEng = "Anglais"
                Me.Param_User_Login = "Utilisateur"
                Me.Param_User_Pwd = "Mot de passe"
                Me.Param_ProxyUse = "Utiliser Proxy"
                Me.Param_ProxyUtilisateur = "Utilisateur"
                Me.Param_ProxyPwd = "Mot de passe"
                Me.Param_ProxyUrl = "Url Proxy"
                Me.Param_ProxyPort = "Port"
                Me.Param_ProxyDomaine = "Domaine"
                Me.Param_SelectLangueMessage = "Le changement de langue sera pris en compte au prochain redémarrage."
                Me.Param_TitreFenetre = " Paramètres"
                Me.Param_Annuler = "Annuler"
                Me.Param_Enregistrer = "Enregistrer mes paramètres"
                Me.Param_CfgLogiciel = "Configuration Logiciel"
                Me.Param_CfgCptInternet = "Informations Compte Internet"
                Me.Param_CfgProxy = "Configuration Proxy"
                'Menu géréral
                Me.Menu_Fichier = "Fichier"
                Me.Menu_Enregistrer = "Enregister"
                Me.Menu_EnregsitrerSous = "Enregister Sous..."
                Me.Menu_Importer = "Importer"
                Me.Menu_Quitter = "Quitter"
                Me.Menu_Affichage = "Affichage"
                Me.Menu_BoiteAOutils = "Boite à Outils"
                Me.Menu_ListeCartesFiltres = "Cartes et Filtres"
                Me.Menu_Options = "Options"
                Me.Menu_Parametres = "Paramètres"
                Me.Menu_Aide = "Aide"
                Me.Menu_APropos = "A Propos"
                Me.Menu_Copyright = "Copyright © 2007-2008 TR Explorer. Tous droits réservés.Richard Garriott's Tabula Rasa © NCsoft Corporation."
                'Fichier Xml
                Me.FichierXml = "Fichiers xml"
                ' The French personal database file name. This is the value behind the
                ' language-dependent path described at the FichierNomXml field.
                Me.FichierNomXml = "Base_Personnelle.xml"
                Me.FichierVide = "Aucun points à importer !!"
                Me.FichierImportTermine = "Importation terminée"
                ' Liste des point
                Me.Point_Selection = "Selectionner"
                Me.Point_Deplacer = "Déplacer"
                ' Zoom In and Zoom Out are set in the reverse of their declaration order, both
                ' here and in the English branch, which makes no difference to the result.
                Me.Point_Zoom_In = "Zoomer"
                Me.Point_Zoom_Out = "Dézoomer"
                Me.Point_Logo = "Logo"
                Me.Point_Mission = "Indicateur de Mission"
                Me.Point_Bataille = "Entrée Champs de Bataille"
                Me.Point_Instance = "Entrée Instance"
                Me.Point_Site = "Site Remarquable"
                Me.Point_Balise = "Balise"
                Me.Point_Control = "Point de Contrôle"
                Me.Point_Ingenierie = "Station d'Ingénierie"
                Me.Point_Instructeur = "Instructeur"
                Me.Point_Vendeur_Armure = "Vente d'armures"
                Me.Point_Vendeur_Arme = "Vente d'armes"
                Me.Point_Vendeur_Medical = "Matériel médical"
                Me.Point_Vendeur_General = "Vente générale"
                Me.Point_Hopital = "Hôpital"
                Me.Point_Autres = "Autres / Divers"
                Me.Point_Cantine = "Cantine / Coffre"
                Me.Point_Embarquement = "Plateforme d'embarquement"
                Me.Point_Portail = "Portail Interstellaire"
                Me.Point_Teleporteur = "Téléporteur Local"
                Me.Point_SurplusMilitaire = "Surplus militaire"
                Me.Point_Alien = "Alien"
                Me.Point_Bete = "Bête"
                Me.Point_Alien_Boss = "Alien Boss"
                Me.Point_Bete_Boss = "Bête Boss"
                Me.Point_Canon = "Canon / Mortier"
                Me.Point_Cible_Quete = "Cible de Quête"
                Me.Point_Info_Zone = "Informations de Zone"
                Me.Point_Vehicule = "Véhicule"
                ' Liste des Informations dans Map
                Me.Map_ModeEdition = "Mode Edition"
                Me.Map_ModeVisualisation = "Mode Visualisation"
                Me.Map_Coordonnees = "Coordonnées"
                ' Question shown when unsaved map changes would be lost.
                ' ListeCartesFiltres_MessageChargement asks the same thing for the case where
                ' another map is being loaded.
                Me.Map_MessageSauvegarde = "Les modifications depuis le dernier enregistrement seront perdues. Souhaitez-vous enregistrer les modifications ?"
                Me.Map_MessageVerrouiller = "Verrouillé"
                Me.Map_PasCommentaires = "Pas de commentaires"
                'Lorsque l'on fait click droit sur la map
                Me.ContextmenuMap_Informations = "Informations"
                Me.ContextmenuMap_Modifier = "Modifier"
                Me.ContextmenuMap_Supprimer = "Supprimer"
                Me.ContextmenuMap_ProposerAjoutWeb = "Proposer Ajout Web"
                Me.ContextmenuMap_ProposerModifWeb = "Proposer Maj. Web"
                Me.ContextmenuMap_Fermer = "Fermer"
                Me.ContextmenuMap_Commentaires = "Commentaires"
                ' The trailing colon and space are kept in both languages; see the declaration of
                ' these two prefixes.
                Me.ContextmenuMap_AjouterPar = "Ajouté par : "
                Me.ContextmenuMap_MajPar = "Mis à jour par : "
                ' Liste des information dans ListeCartesFiltres.vb
                Me.ListeCartesFiltres_CartesTitre = " Cartes "
                Me.ListeCartesFiltres_FiltresTitre = " Filtres / Légende "
                Me.ListeCartesFiltres_RechercheTitre = " Recherche "
                Me.ListeCartesFiltres_CartesTopographiques = "Listes des Cartes"
                Me.ListeCartesFiltres_EnChargement = "En chargement..."
                Me.ListeCartesFiltres_MessageChargement = "Une map modifiée est déjà ouverte, les modifications depuis le dernier enregistrement seront perdues. Souhaitez vous continuer à charger une nouvelle map ?"
                Me.ListeCartesFiltres_Legende = "Légende"
                Me.ListeCartesFiltres_Filtre = "Filtres"
                Me.ListeCartesFiltres_AppliquerFiltres = "Appliquer les filtres"
                Me.ListeCartesFiltres_CocherTous = "Tous Cocher"
                Me.ListeCartesFiltres_DecocherTous = "Tous Décocher"
                Me.ListeCartesFiltres_Bdd = "Bases de données"
                Me.ListeCartesFiltres_BddCentrale = "Centrale"
                Me.ListeCartesFiltres_BddPerso = "Personnelle"
                Me.ListeCartesFiltres_Rechercher = "Rechercher"
                Me.ListeCartesFiltres_Initialiser = "Initialiser"
                Me.ListeCartesFiltres_Chercher = "Chercher"
                Me.ListeCartesFiltres_TitreColonne = "Titre"
                ' Chargement en cours
                Me.Chargement_Chargement = "Chargement en cours..."
                Me.Chargement_Sauvegarde = "Sauvegarde en cours..."
                Me.Chargement_Importer = "Importation en cours..."
                Me.Chargement_VerificationMajBdd = "Vérification de la mise à jour de Base Centrale..."
                ' A Propos
                Me.APropos_TitreFenetre = "A propos de"
                Me.APropos_Description = "Cette application est dédié au jeu en ligne Tabula Rasa. Copyright © 2007 TR Explorer. Tous droits réservés. Richard(Garriott) 's Tabula Rasa © NCsoft Corporation."
                'Edition
                Me.Edition_TitreFenetre_AjoutWeb = "Edition : Proposer Ajout Web"
                Me.Edition_TitreFenetre_MajWeb = "Edition : Proposer Maj. Web"
                Me.Edition_TitreFenetre = "Edition : Locale"
                Me.Edition_Verrouiller = "Verrouillé"
                Me.Edition_Coordonnees = "Coordonnées"
                Me.Edition_TypeDePoint = "Type de point"
                Me.Edition_Supprimer = "Supprimer"
                Me.Edition_Annuler = "Annuler"
                Me.Edition_Valider = "Valider"
                Me.Edition_Titre = "Titre"
                Me.Edition_Commentaires = "Commentaires"
                Me.Edition_Francais = "Français"
                Me.Edition_Anglais = "Anglais"
                Me.Edition_ProposerAjoutWeb = "Proposer Ajout Web"
                Me.Edition_ProposerSuppressionWeb = "Proposer Suppression Web"
                Me.Edition_ProposerModifWeb = "Proposer Maj. Web"
                Me.Edition_EnvoiEnCours = "Envoi en cours..."
                ' The failing item is written in capitals, for example UTILISATEUR / MOT DE PASSE
                ' or AJOUT WEB, and the English texts follow the same capitalised pattern.
                Me.Edition_Erreur_Identification = "Erreur d'identification UTILISATEUR / MOT DE PASSE."
                Me.Edition_Erreur_AjoutWeb = "Erreur de Proposition d'AJOUT WEB."
                Me.Edition_Ok_AjoutWeb = "Proposition d'AJOUT WEB effectuée."
                Me.Edition_Erreur_MajWeb = "Erreur de Proposition de MAJ WEB."
                Me.Edition_Ok_MajWeb = "Proposition de MAJ WEB effectuée."
                Me.Edition_Erreur_SuppressionWeb = "Erreur de Proposition de SUPPRESSION WEB."
                Me.Edition_Ok_SuppressionWeb = "Proposition de SUPPRESSION WEB effectuée."
                'Importer
                Me.Importer_TitreFenetre = "Importation d'une base XML"
                Me.Importer_LibelleXmlAImporter = "Fichier XML à importer :"
                Me.Importer_Parcourir = "Parcourir"
                Me.Importer_Annuler = "Annuler"
                Me.Importer_Importer = "Importer"
                ' In French the new-coordinates and duplicate-coordinates captions begin with a
                ' space, while their English counterparts do not. Any spacing difference between
                ' the two languages comes from these values.
                Me.Importer_NouvellesCoordonnees = " Nouvelles Coordonnées"
                Me.Importer_DoublonsCoordonnees = " Doublons de Coordonnées"
                Me.Importer_ToutesCoordonnes = "Toutes"
                Me.Importer_CorrespondancesDouclonsCoordonnees = "Correspondances Doublons de Coordonnées"
                Me.Importer_ColonneCarte = "Carte"
                Me.Importer_ColonneTitreFr = "Titre Fr"
                Me.Importer_ColonneTitreEng = "Titre Eng"

            ' English branch, the counterpart of the French one. Group by group the counts match:
            ' 31 updater, 18 settings, 13 menu, 4 file, 32 point, 6 map, 9 context menu, 18 panel,
            ' 4 progress, 2 about, 24 editing and 12 import fields. That is 173 text fields plus
            ' Code_Langue, the same set the French branch fills.
            Case "ENG"
                Me.Code_Langue = "ENG"
                ' Updater
                Me.UpdaterCliqueMaj = "Remember to check for updates..."
                ' Here the program-update Verif and Trouve texts are placed near the end of the
                ' updater group rather than at its start. Each is still assigned exactly once, so
                ' the group ends with the same fields set as in French.
                Me.UpdaterMajVerif = "Checking existance for updating central database ... Ongoing"
                Me.UpdaterMajTrouve = "Update central database ... Found"
                Me.UpdaterMajAJour = "Update central database ... Already Updated"
                Me.UpdaterMajTelecharger = "An update bdd most recent available. Want to download ?"
                Me.UpdaterMajAnnuler = "Update central database ... Withdrawn"
                Me.UpdaterMajErreur = "Checking existance for updating central database ... Error"
                Me.UpdaterMajTermine = "Central Database update finish"
                Me.UpdaterMajContinuer = "Continue"
                Me.UpdaterMajSauver = "Backing up the former Central ... Ongoing"
                Me.UpdaterMajTelechargementEnCours = "Download the new central database ... Ongoing"
                Me.UpdaterMajTelechargementTermine = "Download the new central database ... Completed"
                Me.UpdaterProxyConfigurer = "Proxy Configuration"
                Me.UpdaterProxyVerifmaj = "Check Update"
                Me.UpdaterProxyUse = "Use Proxy"
                Me.UpdaterProxyUtilisateur = "User"
                Me.UpdaterProxyPwd = "Password"
                Me.UpdaterProxyUrl = "Proxy Url"
                Me.UpdaterProxyPort = "Port"
                Me.UpdaterProxyDomaine = "Domain"
                Me.UpdaterMajAJourSoft = "Update soft ... Already Updated"
                Me.UpdaterMajTelechargerSoft = "An update soft most recent available. Want to download ?"
                Me.UpdaterMajAnnulerSoft = "Update soft ... Withdrawn"
                Me.UpdaterMajErreurSoft = "Checking existance for updating soft ... Error"
                Me.UpdaterMajVerifSoft = "Checking existance for updating soft ... Ongoing"
                Me.UpdaterMajTrouveSoft = "Update soft ... Found"
                Me.UpdaterMajNetSoft = "Opening you web navigator to carto.example... Ongoing"
                Me.UpdaterNettoyageBddPerso = "Cleaning your personal database ... Ongoing"
                Me.UpdaterNettoyageBddPersoTermine = "Cleaning your personal database ... Completed"
                Me.UpdaterSauvegardeBddPerso = "Saving your personal database ... Ongoing"
                Me.UpdaterSauvegardeBddPersoTermine = "Saving your personal database ... Completed"
                'Parametres
                Me.Param_SelectLangue = "Select language"
                Me.Param_SelectLangueFr = "French"
                Me.Param_SelectLangueEng = "English"
                Me.Param_User_Login = "Login"
                Me.Param_User_Pwd = "Password"
                Me.Param_ProxyUse = "Use Proxy"
                Me.Param_ProxyUtilisateur = "User"
                Me.Param_ProxyPwd = "Password"
                Me.Param_ProxyUrl = "Proxy Url"
                Me.Param_ProxyPort = "Port"
                Me.Param_ProxyDomaine = "Domain"
                Me.Param_SelectLangueMessage = "The language change will be reflected in next restart of the software."
                Me.Param_TitreFenetre = " Parameters"
                Me.Param_Annuler = "Cancel"
                Me.Param_Enregistrer = "Save my parameters"
                Me.Param_CfgLogiciel = "Software Configuration"
                Me.Param_CfgCptInternet = "Internet Account Informations"
                Me.Param_CfgProxy = "Proxy Configuration"
                'Menu géréral
                Me.Menu_Fichier = "File"
                Me.Menu_Enregistrer = "Save"
                Me.Menu_EnregsitrerSous = "Save As..."
                Me.Menu_Importer = "Import"
                Me.Menu_Quitter = "Quit"
                Me.Menu_Affichage = "View"
                Me.Menu_BoiteAOutils = "ToolBox"
                Me.Menu_ListeCartesFiltres = "Maps And Filtres"
                Me.Menu_Options = "Options"
                Me.Menu_Parametres = "Parameters"
                Me.Menu_Aide = "Help"
                Me.Menu_APropos = "About"
                Me.Menu_Copyright = "Copyright © 2007-2008 TR Explorer. All Rights reserved.Richard Garriott's Tabula Rasa © NCsoft Corporation."
                'Fichier Xml
                Me.FichierXml = "Files xml"
                ' After an English load, FichierNomXml holds this name rather than the French one,
                ' so the personal database file it designates changes along with the language.
                Me.FichierNomXml = "Personal_Database.xml"
                Me.FichierVide = "No point to import !!"
                Me.FichierImportTermine = "Import finish"
                ' Liste des point
                Me.Point_Selection = "Select"
                Me.Point_Deplacer = "Move"
                Me.Point_Zoom_In = "Zoom In"
                Me.Point_Zoom_Out = "Zoom Out"
                Me.Point_Logo = "Logo"
                Me.Point_Mission = "Mission Indicators"
                Me.Point_Bataille = "Battlefield Entrance"
                Me.Point_Instance = "Instance Entrance"
                Me.Point_Site = "Point of Interest"
                Me.Point_Balise = "Waypoint"
                Me.Point_Control = "Control Point"
                Me.Point_Ingenierie = "Crafting Station"
                Me.Point_Instructeur = "Trainer"
                Me.Point_Vendeur_Armure = "Armors Selling"
                Me.Point_Vendeur_Arme = "Guns Selling"
                Me.Point_Vendeur_Medical = "Medical Material"
                Me.Point_Vendeur_General = "General Selling"
                Me.Point_Hopital = "Hospital"
                Me.Point_Autres = "Others / Divers"
                Me.Point_Cantine = "Footlocker / Box"
                Me.Point_Embarquement = "Dropship Teleporter"
                Me.Point_Portail = "Whormhole Teleporter"
                Me.Point_Teleporteur = "Local Teleporter"
                Me.Point_SurplusMilitaire = "Military Surplus"
                Me.Point_Alien = "Alien"
                Me.Point_Bete = "Beast"
                Me.Point_Alien_Boss = "Alien Boss"
                Me.Point_Bete_Boss = "Beast Boss"
                Me.Point_Canon = "Canon / Mortar"
                Me.Point_Cible_Quete = "Mission's Target"
                Me.Point_Info_Zone = "Zone Informations"
                Me.Point_Vehicule = "Vehicle"
                ' Liste des Informations dans Map
                Me.Map_ModeEdition = "Edit Mode"
                Me.Map_ModeVisualisation = "View Mode"
                Me.Map_Coordonnees = "Coordinates"
                Me.Map_MessageSauvegarde = "The changes since the last registration will be lost. Want to save the changes ?"
                Me.Map_MessageVerrouiller = "Locked"
                Me.Map_PasCommentaires = "No comments"
                'Lorsque l'on fait click droit sur la map
                Me.ContextmenuMap_Informations = "Informations"
                Me.ContextmenuMap_Modifier = "Modify"
                Me.ContextmenuMap_Supprimer = "Delete"
                Me.ContextmenuMap_ProposerAjoutWeb = "Propose Web Add"
                Me.ContextmenuMap_ProposerModifWeb = "Propose Web Update"
                Me.ContextmenuMap_Fermer = "Close"
                Me.ContextmenuMap_Commentaires = "Comments"
                Me.ContextmenuMap_AjouterPar = "Add by : "
                Me.ContextmenuMap_MajPar = "Update by : "
                ' Liste des information dans ListeCartesFiltres.vb
                Me.ListeCartesFiltres_CartesTitre = " Maps "
                Me.ListeCartesFiltres_FiltresTitre = " Filters / Legend "
                Me.ListeCartesFiltres_RechercheTitre = " Research "
                Me.ListeCartesFiltres_CartesTopographiques = "List of Maps"
                Me.ListeCartesFiltres_EnChargement = "Loading..."
                Me.ListeCartesFiltres_MessageChargement = "An amended map is already open, the changes since the last registration will be lost. Do you want to continue to load a new map?"
                Me.ListeCartesFiltres_Legende = "Legend"
                Me.ListeCartesFiltres_Filtre = "Filters"
                Me.ListeCartesFiltres_AppliquerFiltres = "Apply Filters"
                Me.ListeCartesFiltres_CocherTous = "Check All"
                Me.ListeCartesFiltres_DecocherTous = "UnCheck All"
                Me.ListeCartesFiltres_Bdd = "Databases"
                Me.ListeCartesFiltres_BddCentrale = "Central"
                Me.ListeCartesFiltres_BddPerso = "Personal"
                Me.ListeCartesFiltres_Rechercher = "Research"
                Me.ListeCartesFiltres_Initialiser = "Initialize"
                Me.ListeCartesFiltres_Chercher = "Search"
                Me.ListeCartesFiltres_TitreColonne = "Title"
                ' Chargement en cours
                Me.Chargement_Chargement = "Loading..."
                Me.Chargement_Sauvegarde = "Saving..."
                Me.Chargement_Importer = "Importing..."
                Me.Chargement_VerificationMajBdd = "Verifing Central Database update..."
                ' A Propos
                Me.APropos_TitreFenetre = "About"
                Me.APropos_Description = "This application is dedicated to online game Tabula Rasa.Copyright © 2007 TR Explorer. All Rights Reserved. Richard(Garriott) 's Tabula Rasa © NCsoft Corporation."
                'Edition
                Me.Edition_TitreFenetre_AjoutWeb = "Propose Web Add"
                Me.Edition_TitreFenetre_MajWeb = "Propose Web Update"
                Me.Edition_TitreFenetre = "Edit local"
                Me.Edition_Verrouiller = "Locked"
                Me.Edition_Coordonnees = "Coordinates"
                Me.Edition_TypeDePoint = "Type point"
                Me.Edition_Supprimer = "Delete"
                Me.Edition_Annuler = "Cancel"
                Me.Edition_Valider = "Validate"
                Me.Edition_Titre = "Title"
                Me.Edition_Commentaires = "Comments"
                Me.Edition_Francais = "French"
                Me.Edition_Anglais = "English"
                Me.Edition_ProposerAjoutWeb = "Propose Web Add"
                Me.Edition_ProposerSuppressionWeb = "Propose Web Delete"
                Me.Edition_ProposerModifWeb = "Propose Web Update"
                Me.Edition_EnvoiEnCours = "Sending..."
                Me.Edition_Erreur_Identification = "Error identification LOGIN / PASSWORD."
                Me.Edition_Erreur_AjoutWeb = "Error Proposed WEB ADD."
                Me.Edition_Ok_AjoutWeb = "Proposed WEB ADD performed."
                Me.Edition_Erreur_MajWeb = "Error Proposed WEB UPDATE."
                Me.Edition_Ok_MajWeb = "Proposed WEB UPDATE performed."
                Me.Edition_Erreur_SuppressionWeb = "Error Proposed WEB DELETE."
                Me.Edition_Ok_SuppressionWeb = "Proposed WEB DELETE performed."
                'Importer
                Me.Importer_TitreFenetre = "Import XML Database"
                Me.Importer_LibelleXmlAImporter = "XML File to import :"
                Me.Importer_Parcourir = "Browse"
                Me.Importer_Annuler = "Cancel"
                Me.Importer_Importer = "Import"
                Me.Importer_NouvellesCoordonnees = "New Coordonates"
                Me.Importer_DoublonsCoordonnees = "Duplicate Coordonates"
                Me.Importer_ToutesCoordonnes = "All"
                Me.Importer_CorrespondancesDouclonsCoordonnees = "Correspondence to duplicate coordinates"
                Me.Importer_ColonneCarte = "Map"
                Me.Importer_ColonneTitreFr = "Title Fr"
                Me.Importer_ColonneTitreEng = "Title Eng"
        End Select
    End Sub
#End Region
End Class
