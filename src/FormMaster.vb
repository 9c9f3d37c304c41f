<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMaster
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TableLayoutPanel_FiltreBdd As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_Bdd As System.Windows.Forms.Label
    Friend WithEvents TabPage_Recherche As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_Rechercher As System.Windows.Forms.Label
    Friend WithEvents DataGridView_Result As System.Windows.Forms.DataGridView
    Friend WithEvents Button_Chercher As System.Windows.Forms.Button
    Friend WithEvents Button_Initialiser As System.Windows.Forms.Button
    Friend WithEvents TextBox_Recherche_Titre As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label_Coord As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel_Map As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_Map As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip_Info As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip_Map As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InformationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TitreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoordonneeXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoordonneeYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommentairesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetailsCommentairesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProposerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FermerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel_InfoBulle As System.Windows.Forms.Panel
    Friend WithEvents Label_DetailBulle As System.Windows.Forms.Label
    Friend WithEvents Label_TitreBulle As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Bulle As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonCocher As System.Windows.Forms.Button
    Friend WithEvents ProposeParToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogininsertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MisaJourParToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoginupdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'Système de langues

    ''' <summary>
    ''' InvariantCulture itself is read-only. Clone returns a writable copy whose number and date
    ''' formats can be changed without affecting the shared invariant instance.
    ''' </summary>
    Private ciClone As System.Globalization.CultureInfo = _
        CType(System.Globalization.CultureInfo.InvariantCulture.Clone(), System.Globalization.CultureInfo)

#Region "DECLARATION VARIABLES PARAMETRES"

#Region "Déclaration variables BDD"

    ''' <summary>
    ''' Must stay declared above the fields that append to it, because instance initializers run in
    ''' declaration order and a later position would leave it Nothing when they run. The trailing
    ''' backslash is required because file names are appended directly.
    ''' </summary>
    Private STR_DOSSIER_DATA As String = Application.StartupPath & "\Data\" 'Le répertoire ou sont stockés les données

    ''' <summary>
    ''' Central and personal databases live side by side in the same Data folder. The paths are
    ''' fixed at construction, so changing STR_DOSSIER_DATA later does not update them.
    ''' </summary>
    Public STR_CHEMIN_CENTRALEBDD As String = STR_DOSSIER_DATA & "CENTRALEBDD.xml"
    Public STR_CHEMIN_MYBDD As String = STR_DOSSIER_DATA & "MYBDD.xml"

#End Region

#Region "Déclaration variable chemin logiciel"

    ''' <summary>
    ''' Shared, so every FormMaster instance sees the same points file path.
    ''' </summary>
    Public Shared STR_BDD_POINTS_MAP As String
    Public Shared STR_BDD_POINTS_MAP_NOM As String 'Contient uniquement le nom de fichier xml dans lequel sont stockés les points

    Public STR_CHEMIN_TYPES_POINTS As String = STR_DOSSIER_DATA & "TYPES_POINTS.xml"
    Private STR_LOGICIEL_NOM As String 'Contient le nom du logiciel
    Private STR_SOURCE_FILE As String 'Contient le fichier à ouvrir par le code

    Public STR_MODE_CHARGEMENT As String = "INITIALISATION"
    '- Permet d'indiquer si l'application est en mode initialisation ou autre
    '- Les différents modes sont INITIALISATION / LIGNE_TR / POINTS

#End Region

#Region "Variables chemin BDD_Types_Points"
    Public DATASET_TYPES_POINTS As New DataSet
#End Region

#Region "Bases de points chargées"
    Public DATASET_CENTRALEBDD As DataSet 'Base centrale (lecture seule)
    Public DATASET_MYBDD As DataSet 'Base personnelle
#End Region

#Region "Déclaration variable curseurs"
    Public STR_REPERTOIRE_CURSORS As String = Application.StartupPath & "\Cursors\" 'Répertoire dans lequel sont stockés les fichiers curseurs.
    Public CURSOR_EN_COURS As Cursor 'Curseur en cours de chargement
    Public STR_CURSORS_EN_COURS_TAG As String '- Tag dans le but d'identifier le curseur en cours, car 2 curseur on le même nom
    '- et obligation d'identifier si la tag du nom ou contient un - ou un _ (point ou ligne)
    Public STR_CURSORS_EN_COURS_TITRE As String 'Titre de la tag en cours (AFIN DE LE RETROUVER PLUS FACILEMENT DANS LE TREEVIEW)

#End Region

#Region "Constante colonne BDD_TREEVIEW_MAPS"
    'Constantes colonnes BDD
    Private Const CST_NO As Integer = 0

    ''' <summary>
    ''' Column indexes of the search results (DataGridView_Result), in the order DataGridviewColonnes
    ''' sets its columns, with index 0 taken by CST_NO.
    ''' </summary>
    Private Const CST_ID_POINT As Integer = 1
    Private Const CST_TYPE_POINT As Integer = 2
    Private Const CST_COORD_X As Integer = 3
    Private Const CST_COORD_Y As Integer = 4
    Private Const CST_TITRE_POINT As Integer = 5
#End Region

#Region "Déclaration variale maps"

    'Chemin du fichier de configuration des cartes
    Private STR_CONFIG_MAPS As String = Application.StartupPath() & "\Data\CONFIG_MAPS.xml"

    'Constantes colonnes CONFIG_MAPS

    Private Const CONST_MAP_PLANETE As Integer = 0
    ''' <summary>
    ''' Column indexes into CONFIG_MAPS.xml rows. The bounds are stored as the pair XMIN, YMAX
    ''' followed by XMAX, YMIN, not as min/min then max/max, so reading them by name rather than by
    ''' position avoids swapping them.
    ''' </summary>
    Private Const CONST_MAP_REGION As Integer = 1
    Private Const CONST_MAP_ID As Integer = 2
    Private Const CONST_MAP_TAG As Integer = 3
    Private Const CONST_MAP_XMIN As Integer = 4
    Private Const CONST_MAP_YMAX As Integer = 5
    Private Const CONST_MAP_XMAX As Integer = 6
    Private Const CONST_MAP_YMIN As Integer = 7
    Private Const CONST_MAP_TITRE_FR As Integer = 8
    Private Const CONST_MAP_TITRE_ENG As Integer = 9

    'Constantes colonnes des points
    Private Const CONST_POINT_ID As Integer = 0
    ''' <summary>
    ''' Column indexes of a point row, 0 to 10. Inserting a column in the XML means renumbering
    ''' every constant after it.
    ''' </summary>
    Private Const CONST_POINT_VERROU As Integer = 1
    Private Const CONST_POINT_TYPE As Integer = 2
    Private Const CONST_POINT_COORDONNEES_X As Integer = 3
    Private Const CONST_POINT_COORDONNEES_Y As Integer = 4
    Private Const CONST_POINT_TITRE_FR As Integer = 5
    Private Const CONST_POINT_COMMENTAIRES_FR As Integer = 6
    Private Const CONST_POINT_TITRE_ENG As Integer = 7
    Private Const CONST_POINT_COMMENTAIRES_ENG As Integer = 8
    Private Const CONST_POINT_LOGIN_INSERT As Integer = 9
    Private Const CONST_POINT_LOGIN_UPDATE As Integer = 10

    Dim STR_MAP_PLANETE As String
    Dim STR_MAP_REGION As String
    Dim STR_MAP_TAG As String
    Dim STR_MAP_ID As String
    Dim STR_MAP_TITRE_FR As String
    Dim STR_MAP_TITRE_ENG As String

    ''' <summary>
    ''' Map bounds are kept as text. Any arithmetic must parse them first, and the result depends on
    ''' which culture does the parsing, since "." and "," swap roles between invariant and French
    ''' formats.
    ''' </summary>
    Dim STR_MAP_XMIN As String
    Dim STR_MAP_YMIN As String
    Dim STR_MAP_XMAX As String
    Dim STR_MAP_YMAX As String

    '- Déclaration des variables servant à la transposition des coordonnées des points
    Dim STR_MAP_X0 As String
    ''' <summary>
    ''' Kept as text like the bounds above, so the same parsing rule applies before they are used in
    ''' a calculation.
    ''' </summary>
    Dim STR_MAP_Y0 As String
    Dim STR_MAP_TXX As String
    Dim STR_MAP_TXY As String

    '**VARIABLES POINTS*
    Dim STR_POINT_SS_COMMENTAIRES As Object = INSTANCE_LANGUE.Map_PasCommentaires
    '*******************


    Dim STR_REPERTOIRE_MAPS As String = Application.StartupPath() & "\Maps\"


#End Region

#Region "Déclaration diverse"

    '- Permet de spécifier le séparateur qui est unique car je ne la retrouve pas dans les descriptifs des points.
    '- Attention à ne pas modifier sans ouvrir la bdd et modifier les séparateurs puisque scindés lors de l'ajout au dataset
    Dim STR_TAB_SEPARATEUR As String = "¤"
    ''' <summary>
    ''' Must differ from STR_TAB_SEPARATEUR. If both were the same character, a coordinate pair
    ''' could not be told apart from the field boundaries when a record is split.
    ''' </summary>
    Dim STR_TAB_SEPARATEUR_COORDS As String = ";" '- Séparateur propre aux coordonnées

    Public STR_MAP_CHEMIN As String '- Variable contenant le chemin du fichier map à lire.

    Private STR_POINT_TAG_TO_DD As String
    Private STR_POINT_NAME_TO_DD As String


    Public PICT_POINT_TO_EDIT As PictureBox
    Private STR_FORMAT_TR_X As String
    Private STR_FORMAT_TR_Y As String
    Private INT_FORMAT_PIX_X As Integer
    Private INT_FORMAT_PIX_Y As Integer
    Private IntIdMaxPerso As Integer
    ''' <summary>
    ''' Set when the personal database has changes not yet saved to MYBDD.xml.
    ''' </summary>
    Public BOOL_MAJ As Boolean = False

#End Region

#End Region


#Region "DECLARATION VARIABLES FILTRES"

    '- Séparateur pour la séparation des données de filtre (exemple : True,0;True,1 -> ¤)
    Private STR_FILTRE_SEPARATEUR As String = "¤"


    ''' <summary>
    ''' Entries are joined with STR_FILTRE_SEPARATEUR. Since that is the same character as
    ''' STR_TAB_SEPARATEUR, filter values cannot contain it.
    ''' </summary>
    Public StrFiltrePoints As String 'Variable contenant les filtrages
    ''' <summary>
    ''' Both sources are shown by default until the user clears the matching check box.
    ''' </summary>
    Public BoolFiltreUseBddCentrale As Boolean = True
    Public BoolFiltreUseBddPerso As Boolean = True
    Public StrFiltreRechercheTitre As String

#End Region

#Region "DECLARATION DIVERSE"

    ''' <summary>
    ''' 1 means no scaling. Decimal keeps repeated multiply and divide steps exact for decimal
    ''' factors, so zooming in then out returns to exactly 1.
    ''' </summary>
    Dim CoeffZoom As Decimal = 1D
    ''' <summary>
    ''' Starts at 0 together with CoeffZoom at 1. Reset both together, or the click count and the
    ''' factor disagree.
    ''' </summary>
    Dim ClicZoom As Integer = 0
    Const COEFF_ZOOM_PAS As Decimal = 1.25D 'Facteur appliqué à chaque clic de zoom

    Dim PT_DEPLACER_DEPART As Point 'Point de départ du déplacement de la carte

    ''' <summary>
    ''' Created once with the form and reused, so tables added to it stay until they are explicitly
    ''' cleared.
    ''' </summary>
    Dim MonDataset As New DataSet

#End Region

    ''' <summary>
    ''' Field initializers run before InitializeComponent and before this constructor body. One of
    ''' them reads the Shared INSTANCE_LANGUE.Map_PasCommentaires, so INSTANCE_LANGUE must be
    ''' assigned before any FormMaster is created, or construction throws a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base Form is disposed even if disposing a component throws.
        Try
            ' disposing is False when called from the finalizer, where other managed objects may
            ' already be collected and must not be touched. components is Nothing when the
            ' designer created no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
