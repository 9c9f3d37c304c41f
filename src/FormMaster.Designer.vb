Partial Class FormMaster
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMaster))
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParametresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.AProposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.CopyrightToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label_Coord = New System.Windows.Forms.ToolStripStatusLabel()
        Me.bgw_chargement = New System.ComponentModel.BackgroundWorker()
        Me.Barre_outils = New System.Windows.Forms.ToolStrip()
        Me.Pt_Zoom_Out = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Zoom_In = New System.Windows.Forms.ToolStripButton()
        Me.Pt_DragAndDrop = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Default = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Cible_Quete = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Quete = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Alien_Boss = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Alien = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Bete_Boss = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Bete = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Logo = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Canon = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Bataille = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Instance = New System.Windows.Forms.ToolStripButton()
        Me.Pt_SurplusMilitaire = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Ingenierie = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Hopital = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Cantine = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Instructeur = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Vehicule = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Control = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Site = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Vendeur_General = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Vendeur_Medical = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Vendeur_Armure = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Vendeur_Arme = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Balise = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Embarquement = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Teleporteur = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Portail = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Autres = New System.Windows.Forms.ToolStripButton()
        Me.Pt_Info_Zone = New System.Windows.Forms.ToolStripButton()
        Me.TabControl_Tool = New System.Windows.Forms.TabControl()
        Me.TabPage_Cartes = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel_Cartes = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_Cartes_Topo = New System.Windows.Forms.Label()
        Me.TreeView_Map = New System.Windows.Forms.TreeView()
        Me.TabPage_Filtres = New System.Windows.Forms.TabPage()
        Me.ButtonCocher = New System.Windows.Forms.Button()
        Me.CheckBox_BddPerso = New System.Windows.Forms.CheckBox()
        Me.CheckBox_BddCentrale = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel_FiltreTitre = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_Filtre = New System.Windows.Forms.Label()
        Me.Label_Legende = New System.Windows.Forms.Label()
        Me.ButtonAppliquer = New System.Windows.Forms.Button()
        Me.Panel_Filtres = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel_Filtres = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBox_Point_Control = New System.Windows.Forms.CheckBox()
        Me.Label_Point_Control = New System.Windows.Forms.Label()
        Me.Label_Balise = New System.Windows.Forms.Label()
        Me.CheckBox_Balise = New System.Windows.Forms.CheckBox()
        Me.Label_Hopital = New System.Windows.Forms.Label()
        Me.CheckBox_Hopital = New System.Windows.Forms.CheckBox()
        Me.Label_Ingenierie = New System.Windows.Forms.Label()
        Me.Label_Site = New System.Windows.Forms.Label()
        Me.Label_Instance = New System.Windows.Forms.Label()
        Me.CheckBox_Ingenierie = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Site = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Instance = New System.Windows.Forms.CheckBox()
        Me.Label_Bataille = New System.Windows.Forms.Label()
        Me.Label_Teleporteur = New System.Windows.Forms.Label()
        Me.Label_Portail = New System.Windows.Forms.Label()
        Me.CheckBox_Bataille = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Teleporteur = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Portail = New System.Windows.Forms.CheckBox()
        Me.Label_Embarquement = New System.Windows.Forms.Label()
        Me.Label_Mission = New System.Windows.Forms.Label()
        Me.Label_Vente_Armure = New System.Windows.Forms.Label()
        Me.Label_Vente_Arme = New System.Windows.Forms.Label()
        Me.Label_Vente_Generale = New System.Windows.Forms.Label()
        Me.Label_Vente_Medical = New System.Windows.Forms.Label()
        Me.Label_Instructeur = New System.Windows.Forms.Label()
        Me.Label_Cantine = New System.Windows.Forms.Label()
        Me.Label_Autre = New System.Windows.Forms.Label()
        Me.CheckBox_Embarquement = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Mission = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Vente_Armure = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Vente_Arme = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Vente_Generale = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Vente_Medical = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Instructeur = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Cantine = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Autre = New System.Windows.Forms.CheckBox()
        Me.Label_Logo = New System.Windows.Forms.Label()
        Me.CheckBox_Logo = New System.Windows.Forms.CheckBox()
        Me.Label_Surplus_Militaire = New System.Windows.Forms.Label()
        Me.CheckBox_Surplus_Militaire = New System.Windows.Forms.CheckBox()
        Me.Label_Bete_Boss = New System.Windows.Forms.Label()
        Me.CheckBox_Bete_Boss = New System.Windows.Forms.CheckBox()
        Me.Label_Canon = New System.Windows.Forms.Label()
        Me.CheckBox_Canon = New System.Windows.Forms.CheckBox()
        Me.Label_Cible_Quete = New System.Windows.Forms.Label()
        Me.CheckBox_Cible_Quete = New System.Windows.Forms.CheckBox()
        Me.Label_Info_Zone = New System.Windows.Forms.Label()
        Me.CheckBox_Info_Zone = New System.Windows.Forms.CheckBox()
        Me.Label_Vehicule = New System.Windows.Forms.Label()
        Me.CheckBox_Vehicule = New System.Windows.Forms.CheckBox()
        Me.Label_Alien = New System.Windows.Forms.Label()
        Me.CheckBox_Alien = New System.Windows.Forms.CheckBox()
        Me.Label_Bete = New System.Windows.Forms.Label()
        Me.Label_Alien_Boss = New System.Windows.Forms.Label()
        Me.CheckBox_Bete = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Alien_Boss = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel_FiltreBdd = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_Bdd = New System.Windows.Forms.Label()
        Me.TabPage_Recherche = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_Rechercher = New System.Windows.Forms.Label()
        Me.DataGridView_Result = New System.Windows.Forms.DataGridView()
        Me.Button_Chercher = New System.Windows.Forms.Button()
        Me.Button_Initialiser = New System.Windows.Forms.Button()
        Me.TextBox_Recherche_Titre = New System.Windows.Forms.TextBox()
        Me.Panel_Map = New System.Windows.Forms.Panel()
        Me.PictureBox_Map = New System.Windows.Forms.PictureBox()
        Me.ToolTip_Info = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip_Map = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InformationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TitreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoordonneeXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoordonneeYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommentairesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DetailsCommentairesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProposerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.FermerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel_InfoBulle = New System.Windows.Forms.Panel()
        Me.Label_DetailBulle = New System.Windows.Forms.Label()
        Me.Label_TitreBulle = New System.Windows.Forms.Label()
        Me.PictureBox_Bulle = New System.Windows.Forms.PictureBox()
        Me.ProposeParToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MisaJourParToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogininsertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginupdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.Barre_outils.SuspendLayout()
        Me.TabControl_Tool.SuspendLayout()
        Me.TabPage_Cartes.SuspendLayout()
        Me.TableLayoutPanel_Cartes.SuspendLayout()
        Me.TabPage_Filtres.SuspendLayout()
        Me.TableLayoutPanel_FiltreTitre.SuspendLayout()
        Me.Panel_Filtres.SuspendLayout()
        Me.TableLayoutPanel_Filtres.SuspendLayout()
        Me.TableLayoutPanel_FiltreBdd.SuspendLayout()
        Me.TabPage_Recherche.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView_Result, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Map.SuspendLayout()
        CType(Me.PictureBox_Map, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip_Map.SuspendLayout()
        Me.Panel_InfoBulle.SuspendLayout()
        CType(Me.PictureBox_Bulle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1054, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnregistrerToolStripMenuItem, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.FichierToolStripMenuItem.Text = "Fichier"
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Enabled = False
        Me.EnregistrerToolStripMenuItem.Image = CType(resources.GetObject("EnregistrerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnregistrerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.QuitterToolStripMenuItem.Text = "&Quitter"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParametresToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ParametresToolStripMenuItem
        '
        Me.ParametresToolStripMenuItem.Name = "ParametresToolStripMenuItem"
        Me.ParametresToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ParametresToolStripMenuItem.Text = "Paramètres"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AideToolStripMenuItem, Me.ToolStripSeparator8, Me.AProposToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.Image = CType(resources.GetObject("AideToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AideToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.AideToolStripMenuItem.Text = "&Aide"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(137, 6)
        '
        'AProposToolStripMenuItem
        '
        Me.AProposToolStripMenuItem.Name = "AProposToolStripMenuItem"
        Me.AProposToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.AProposToolStripMenuItem.Text = "A propos..."
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyrightToolStripStatusLabel, Me.ToolStripStatusLabel2, Me.Label_Coord})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 644)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1054, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'CopyrightToolStripStatusLabel
        '
        Me.CopyrightToolStripStatusLabel.Name = "CopyrightToolStripStatusLabel"
        Me.CopyrightToolStripStatusLabel.Size = New System.Drawing.Size(548, 17)
        Me.CopyrightToolStripStatusLabel.Text = "Copyright © 2007-2008 TR Explorer. Tous droits réservés.Richard Garriott's Tabula " & _
            "Rasa © NCsoft Corporation."
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(291, 17)
        Me.ToolStripStatusLabel2.Spring = True
        '
        'Label_Coord
        '
        Me.Label_Coord.AutoSize = False
        Me.Label_Coord.Name = "Label_Coord"
        Me.Label_Coord.Size = New System.Drawing.Size(300, 17)
        Me.Label_Coord.Text = "Coordonnées (x ; y) : 0 ; 0"
        Me.Label_Coord.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bgw_chargement
        '
        Me.bgw_chargement.WorkerReportsProgress = True
        '
        'Barre_outils
        '
        Me.Barre_outils.AutoSize = False
        Me.Barre_outils.Dock = System.Windows.Forms.DockStyle.Left
        Me.Barre_outils.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Pt_Zoom_Out, Me.Pt_Zoom_In, Me.Pt_DragAndDrop, Me.Pt_Default, Me.Pt_Cible_Quete, Me.Pt_Quete, Me.Pt_Alien_Boss, Me.Pt_Alien, Me.Pt_Bete_Boss, Me.Pt_Bete, Me.Pt_Logo, Me.Pt_Canon, Me.Pt_Bataille, Me.Pt_Instance, Me.Pt_SurplusMilitaire, Me.Pt_Ingenierie, Me.Pt_Hopital, Me.Pt_Cantine, Me.Pt_Instructeur, Me.Pt_Vehicule, Me.Pt_Control, Me.Pt_Site, Me.Pt_Vendeur_General, Me.Pt_Vendeur_Medical, Me.Pt_Vendeur_Armure, Me.Pt_Vendeur_Arme, Me.Pt_Balise, Me.Pt_Embarquement, Me.Pt_Teleporteur, Me.Pt_Portail, Me.Pt_Autres, Me.Pt_Info_Zone})
        Me.Barre_outils.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.Barre_outils.Location = New System.Drawing.Point(0, 24)
        Me.Barre_outils.Name = "Barre_outils"
        Me.Barre_outils.Size = New System.Drawing.Size(46, 620)
        Me.Barre_outils.TabIndex = 8
        Me.Barre_outils.Text = "ToolStripTool"
        '
        'Pt_Zoom_Out
        '
        Me.Pt_Zoom_Out.AutoSize = False
        Me.Pt_Zoom_Out.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Zoom_Out.Image = CType(resources.GetObject("Pt_Zoom_Out.Image"), System.Drawing.Image)
        Me.Pt_Zoom_Out.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Zoom_Out.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Zoom_Out.Name = "Pt_Zoom_Out"
        Me.Pt_Zoom_Out.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Zoom_Out.Text = "Déplacer"
        '
        'Pt_Zoom_In
        '
        Me.Pt_Zoom_In.AutoSize = False
        Me.Pt_Zoom_In.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Zoom_In.Image = CType(resources.GetObject("Pt_Zoom_In.Image"), System.Drawing.Image)
        Me.Pt_Zoom_In.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Zoom_In.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Zoom_In.Name = "Pt_Zoom_In"
        Me.Pt_Zoom_In.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Zoom_In.Text = "Déplacer"
        '
        'Pt_DragAndDrop
        '
        Me.Pt_DragAndDrop.AutoSize = False
        Me.Pt_DragAndDrop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_DragAndDrop.Image = CType(resources.GetObject("Pt_DragAndDrop.Image"), System.Drawing.Image)
        Me.Pt_DragAndDrop.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_DragAndDrop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_DragAndDrop.Name = "Pt_DragAndDrop"
        Me.Pt_DragAndDrop.Size = New System.Drawing.Size(22, 22)
        Me.Pt_DragAndDrop.Text = "Déplacer"
        '
        'Pt_Default
        '
        Me.Pt_Default.AutoSize = False
        Me.Pt_Default.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Default.Image = CType(resources.GetObject("Pt_Default.Image"), System.Drawing.Image)
        Me.Pt_Default.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Default.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Default.Name = "Pt_Default"
        Me.Pt_Default.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Default.Text = "Selection"
        '
        'Pt_Cible_Quete
        '
        Me.Pt_Cible_Quete.AutoSize = False
        Me.Pt_Cible_Quete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Cible_Quete.Image = My.Resources.Resource_Points.CIBLE_QUETE
        Me.Pt_Cible_Quete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Cible_Quete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Cible_Quete.Name = "Pt_Cible_Quete"
        Me.Pt_Cible_Quete.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Cible_Quete.Text = "Cible de quête"
        '
        'Pt_Quete
        '
        Me.Pt_Quete.AutoSize = False
        Me.Pt_Quete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Quete.Image = My.Resources.Resource_Points.QUETE
        Me.Pt_Quete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Quete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Quete.Name = "Pt_Quete"
        Me.Pt_Quete.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Quete.Text = "Indicateur de Mission"
        '
        'Pt_Alien_Boss
        '
        Me.Pt_Alien_Boss.AutoSize = False
        Me.Pt_Alien_Boss.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Alien_Boss.Image = My.Resources.Resource_Points.ALIEN_BOSS
        Me.Pt_Alien_Boss.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Alien_Boss.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Alien_Boss.Name = "Pt_Alien_Boss"
        Me.Pt_Alien_Boss.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Alien_Boss.Text = "Alien Boss"
        '
        'Pt_Alien
        '
        Me.Pt_Alien.AutoSize = False
        Me.Pt_Alien.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Alien.Image = My.Resources.Resource_Points.ALIEN
        Me.Pt_Alien.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Alien.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Alien.Name = "Pt_Alien"
        Me.Pt_Alien.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Alien.Text = "Alien"
        '
        'Pt_Bete_Boss
        '
        Me.Pt_Bete_Boss.AutoSize = False
        Me.Pt_Bete_Boss.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Bete_Boss.Image = My.Resources.Resource_Points.BETE_BOSS
        Me.Pt_Bete_Boss.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Bete_Boss.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Bete_Boss.Name = "Pt_Bete_Boss"
        Me.Pt_Bete_Boss.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Bete_Boss.Text = "Bete Boss"
        '
        'Pt_Bete
        '
        Me.Pt_Bete.AutoSize = False
        Me.Pt_Bete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Bete.Image = My.Resources.Resource_Points.BETE
        Me.Pt_Bete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Bete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Bete.Name = "Pt_Bete"
        Me.Pt_Bete.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Bete.Text = "Bête"
        '
        'Pt_Logo
        '
        Me.Pt_Logo.AutoSize = False
        Me.Pt_Logo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Logo.Image = My.Resources.Resource_Points.LOGO
        Me.Pt_Logo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Logo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Logo.Name = "Pt_Logo"
        Me.Pt_Logo.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Logo.Text = "Logo"
        '
        'Pt_Canon
        '
        Me.Pt_Canon.AutoSize = False
        Me.Pt_Canon.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Canon.Image = My.Resources.Resource_Points.CANON
        Me.Pt_Canon.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Canon.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Canon.Name = "Pt_Canon"
        Me.Pt_Canon.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Canon.Text = "Canon/Mortier"
        '
        'Pt_Bataille
        '
        Me.Pt_Bataille.AutoSize = False
        Me.Pt_Bataille.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Bataille.Image = CType(resources.GetObject("Pt_Bataille.Image"), System.Drawing.Image)
        Me.Pt_Bataille.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Bataille.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Bataille.Name = "Pt_Bataille"
        Me.Pt_Bataille.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Bataille.Text = "Entrée Champs de Bataille"
        '
        'Pt_Instance
        '
        Me.Pt_Instance.AutoSize = False
        Me.Pt_Instance.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Instance.Image = CType(resources.GetObject("Pt_Instance.Image"), System.Drawing.Image)
        Me.Pt_Instance.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Instance.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Instance.Name = "Pt_Instance"
        Me.Pt_Instance.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Instance.Text = "Entrée Instance"
        '
        'Pt_SurplusMilitaire
        '
        Me.Pt_SurplusMilitaire.AutoSize = False
        Me.Pt_SurplusMilitaire.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_SurplusMilitaire.Image = My.Resources.Resource_Points.SURPLUS_MILITAIRE
        Me.Pt_SurplusMilitaire.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_SurplusMilitaire.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_SurplusMilitaire.Name = "Pt_SurplusMilitaire"
        Me.Pt_SurplusMilitaire.Size = New System.Drawing.Size(22, 22)
        Me.Pt_SurplusMilitaire.Text = "Surplus Militaire"
        '
        'Pt_Ingenierie
        '
        Me.Pt_Ingenierie.AutoSize = False
        Me.Pt_Ingenierie.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Ingenierie.Image = My.Resources.Resource_Points.INGENIERIE
        Me.Pt_Ingenierie.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Ingenierie.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Ingenierie.Name = "Pt_Ingenierie"
        Me.Pt_Ingenierie.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Ingenierie.Text = "Station d'Ingénierie"
        '
        'Pt_Hopital
        '
        Me.Pt_Hopital.AutoSize = False
        Me.Pt_Hopital.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Hopital.Image = CType(resources.GetObject("Pt_Hopital.Image"), System.Drawing.Image)
        Me.Pt_Hopital.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Hopital.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Hopital.Name = "Pt_Hopital"
        Me.Pt_Hopital.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Hopital.Text = "Hôpital"
        '
        'Pt_Cantine
        '
        Me.Pt_Cantine.AutoSize = False
        Me.Pt_Cantine.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Cantine.Image = My.Resources.Resource_Points.CANTINE
        Me.Pt_Cantine.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Cantine.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Cantine.Name = "Pt_Cantine"
        Me.Pt_Cantine.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Cantine.Text = "Cantine"
        '
        'Pt_Instructeur
        '
        Me.Pt_Instructeur.AutoSize = False
        Me.Pt_Instructeur.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Instructeur.Image = My.Resources.Resource_Points.INSTRUCTEUR
        Me.Pt_Instructeur.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Instructeur.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Instructeur.Name = "Pt_Instructeur"
        Me.Pt_Instructeur.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Instructeur.Text = "Instructeur"
        '
        'Pt_Vehicule
        '
        Me.Pt_Vehicule.AutoSize = False
        Me.Pt_Vehicule.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Vehicule.Image = My.Resources.Resource_Points.VEHICULE
        Me.Pt_Vehicule.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Vehicule.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Vehicule.Name = "Pt_Vehicule"
        Me.Pt_Vehicule.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Vehicule.Text = "Véhicule"
        '
        'Pt_Control
        '
        Me.Pt_Control.AutoSize = False
        Me.Pt_Control.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Control.Image = CType(resources.GetObject("Pt_Control.Image"), System.Drawing.Image)
        Me.Pt_Control.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Control.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Control.Name = "Pt_Control"
        Me.Pt_Control.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Control.Text = "Point de Contrôle"
        '
        'Pt_Site
        '
        Me.Pt_Site.AutoSize = False
        Me.Pt_Site.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Site.Image = My.Resources.Resource_Points.SITE
        Me.Pt_Site.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Site.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Site.Name = "Pt_Site"
        Me.Pt_Site.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Site.Text = "Site Remarquable"
        '
        'Pt_Vendeur_General
        '
        Me.Pt_Vendeur_General.AutoSize = False
        Me.Pt_Vendeur_General.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Vendeur_General.Image = CType(resources.GetObject("Pt_Vendeur_General.Image"), System.Drawing.Image)
        Me.Pt_Vendeur_General.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Vendeur_General.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Vendeur_General.Name = "Pt_Vendeur_General"
        Me.Pt_Vendeur_General.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Vendeur_General.Text = "Vendeur général"
        '
        'Pt_Vendeur_Medical
        '
        Me.Pt_Vendeur_Medical.AutoSize = False
        Me.Pt_Vendeur_Medical.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Vendeur_Medical.Image = CType(resources.GetObject("Pt_Vendeur_Medical.Image"), System.Drawing.Image)
        Me.Pt_Vendeur_Medical.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Vendeur_Medical.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Vendeur_Medical.Name = "Pt_Vendeur_Medical"
        Me.Pt_Vendeur_Medical.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Vendeur_Medical.Text = "Vendeur médical"
        '
        'Pt_Vendeur_Armure
        '
        Me.Pt_Vendeur_Armure.AutoSize = False
        Me.Pt_Vendeur_Armure.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Vendeur_Armure.Image = CType(resources.GetObject("Pt_Vendeur_Armure.Image"), System.Drawing.Image)
        Me.Pt_Vendeur_Armure.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Vendeur_Armure.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Vendeur_Armure.Name = "Pt_Vendeur_Armure"
        Me.Pt_Vendeur_Armure.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Vendeur_Armure.Text = "Vendeur armures"
        '
        'Pt_Vendeur_Arme
        '
        Me.Pt_Vendeur_Arme.AutoSize = False
        Me.Pt_Vendeur_Arme.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Vendeur_Arme.Image = CType(resources.GetObject("Pt_Vendeur_Arme.Image"), System.Drawing.Image)
        Me.Pt_Vendeur_Arme.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Vendeur_Arme.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Vendeur_Arme.Name = "Pt_Vendeur_Arme"
        Me.Pt_Vendeur_Arme.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Vendeur_Arme.Text = "Vendeur armes"
        '
        'Pt_Balise
        '
        Me.Pt_Balise.AutoSize = False
        Me.Pt_Balise.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Balise.Image = My.Resources.Resource_Points.BALISE
        Me.Pt_Balise.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Balise.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Balise.Name = "Pt_Balise"
        Me.Pt_Balise.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Balise.Text = "Balise"
        '
        'Pt_Embarquement
        '
        Me.Pt_Embarquement.AutoSize = False
        Me.Pt_Embarquement.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Embarquement.Image = My.Resources.Resource_Points.EMBARQUEMENT
        Me.Pt_Embarquement.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Embarquement.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Embarquement.Name = "Pt_Embarquement"
        Me.Pt_Embarquement.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Embarquement.Text = "Plateforme d'embarquement"
        '
        'Pt_Teleporteur
        '
        Me.Pt_Teleporteur.AutoSize = False
        Me.Pt_Teleporteur.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Teleporteur.Image = My.Resources.Resource_Points.TELEPORTEUR
        Me.Pt_Teleporteur.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Teleporteur.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Teleporteur.Name = "Pt_Teleporteur"
        Me.Pt_Teleporteur.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Teleporteur.Text = "Téléporteur Local"
        '
        'Pt_Portail
        '
        Me.Pt_Portail.AutoSize = False
        Me.Pt_Portail.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Portail.Image = My.Resources.Resource_Points.PORTAIL
        Me.Pt_Portail.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Portail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Portail.Name = "Pt_Portail"
        Me.Pt_Portail.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Portail.Text = "Portail Interstellaire"
        '
        'Pt_Autres
        '
        Me.Pt_Autres.AutoSize = False
        Me.Pt_Autres.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Autres.Image = CType(resources.GetObject("Pt_Autres.Image"), System.Drawing.Image)
        Me.Pt_Autres.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Autres.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Autres.Name = "Pt_Autres"
        Me.Pt_Autres.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Autres.Text = "Autres / Divers"
        '
        'Pt_Info_Zone
        '
        Me.Pt_Info_Zone.AutoSize = False
        Me.Pt_Info_Zone.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Pt_Info_Zone.Image = My.Resources.Resource_Points.INFO_ZONE
        Me.Pt_Info_Zone.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Pt_Info_Zone.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Pt_Info_Zone.Name = "Pt_Info_Zone"
        Me.Pt_Info_Zone.Size = New System.Drawing.Size(22, 22)
        Me.Pt_Info_Zone.Text = "Informations de Zone"
        '
        'TabControl_Tool
        '
        Me.TabControl_Tool.Controls.Add(Me.TabPage_Cartes)
        Me.TabControl_Tool.Controls.Add(Me.TabPage_Filtres)
        Me.TabControl_Tool.Controls.Add(Me.TabPage_Recherche)
        Me.TabControl_Tool.Dock = System.Windows.Forms.DockStyle.Right
        Me.TabControl_Tool.Location = New System.Drawing.Point(792, 24)
        Me.TabControl_Tool.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl_Tool.Name = "TabControl_Tool"
        Me.TabControl_Tool.SelectedIndex = 0
        Me.TabControl_Tool.Size = New System.Drawing.Size(262, 620)
        Me.TabControl_Tool.TabIndex = 9
        '
        'TabPage_Cartes
        '
        Me.TabPage_Cartes.Controls.Add(Me.TableLayoutPanel_Cartes)
        Me.TabPage_Cartes.Controls.Add(Me.TreeView_Map)
        Me.TabPage_Cartes.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Cartes.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage_Cartes.Name = "TabPage_Cartes"
        Me.TabPage_Cartes.Size = New System.Drawing.Size(254, 594)
        Me.TabPage_Cartes.TabIndex = 0
        Me.TabPage_Cartes.Text = " Cartes "
        Me.TabPage_Cartes.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_Cartes
        '
        Me.TableLayoutPanel_Cartes.BackColor = System.Drawing.SystemColors.Desktop
        Me.TableLayoutPanel_Cartes.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel_Cartes.ColumnCount = 1
        Me.TableLayoutPanel_Cartes.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Cartes.Controls.Add(Me.Label_Cartes_Topo, 0, 0)
        Me.TableLayoutPanel_Cartes.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel_Cartes.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel_Cartes.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TableLayoutPanel_Cartes.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_Cartes.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_Cartes.Name = "TableLayoutPanel_Cartes"
        Me.TableLayoutPanel_Cartes.RowCount = 1
        Me.TableLayoutPanel_Cartes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Cartes.Size = New System.Drawing.Size(254, 17)
        Me.TableLayoutPanel_Cartes.TabIndex = 6
        '
        'Label_Cartes_Topo
        '
        Me.Label_Cartes_Topo.AutoSize = True
        Me.Label_Cartes_Topo.Location = New System.Drawing.Point(5, 2)
        Me.Label_Cartes_Topo.Name = "Label_Cartes_Topo"
        Me.Label_Cartes_Topo.Size = New System.Drawing.Size(100, 12)
        Me.Label_Cartes_Topo.TabIndex = 4
        Me.Label_Cartes_Topo.Text = "Cartes Topographiques"
        '
        'TreeView_Map
        '
        Me.TreeView_Map.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeView_Map.BackColor = System.Drawing.SystemColors.Window
        Me.TreeView_Map.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView_Map.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TreeView_Map.Location = New System.Drawing.Point(0, 18)
        Me.TreeView_Map.Margin = New System.Windows.Forms.Padding(5)
        Me.TreeView_Map.Name = "TreeView_Map"
        Me.TreeView_Map.Size = New System.Drawing.Size(252, 576)
        Me.TreeView_Map.TabIndex = 5
        '
        'TabPage_Filtres
        '
        Me.TabPage_Filtres.Controls.Add(Me.ButtonCocher)
        Me.TabPage_Filtres.Controls.Add(Me.CheckBox_BddPerso)
        Me.TabPage_Filtres.Controls.Add(Me.CheckBox_BddCentrale)
        Me.TabPage_Filtres.Controls.Add(Me.TableLayoutPanel_FiltreTitre)
        Me.TabPage_Filtres.Controls.Add(Me.ButtonAppliquer)
        Me.TabPage_Filtres.Controls.Add(Me.Panel_Filtres)
        Me.TabPage_Filtres.Controls.Add(Me.TableLayoutPanel_FiltreBdd)
        Me.TabPage_Filtres.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Filtres.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage_Filtres.Name = "TabPage_Filtres"
        Me.TabPage_Filtres.Size = New System.Drawing.Size(254, 594)
        Me.TabPage_Filtres.TabIndex = 1
        Me.TabPage_Filtres.Text = " Filtres / Légende "
        Me.TabPage_Filtres.UseVisualStyleBackColor = True
        '
        'ButtonCocher
        '
        Me.ButtonCocher.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCocher.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCocher.Location = New System.Drawing.Point(153, 571)
        Me.ButtonCocher.Name = "ButtonCocher"
        Me.ButtonCocher.Size = New System.Drawing.Size(101, 23)
        Me.ButtonCocher.TabIndex = 13
        Me.ButtonCocher.Tag = "1"
        Me.ButtonCocher.Text = "Tous Décocher"
        Me.ButtonCocher.UseVisualStyleBackColor = True
        '
        'CheckBox_BddPerso
        '
        Me.CheckBox_BddPerso.AutoSize = True
        Me.CheckBox_BddPerso.Checked = True
        Me.CheckBox_BddPerso.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_BddPerso.Location = New System.Drawing.Point(129, 22)
        Me.CheckBox_BddPerso.Name = "CheckBox_BddPerso"
        Me.CheckBox_BddPerso.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox_BddPerso.TabIndex = 12
        Me.CheckBox_BddPerso.Text = "Personnelle"
        Me.CheckBox_BddPerso.UseVisualStyleBackColor = True
        '
        'CheckBox_BddCentrale
        '
        Me.CheckBox_BddCentrale.AutoSize = True
        Me.CheckBox_BddCentrale.Checked = True
        Me.CheckBox_BddCentrale.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_BddCentrale.Location = New System.Drawing.Point(22, 22)
        Me.CheckBox_BddCentrale.Name = "CheckBox_BddCentrale"
        Me.CheckBox_BddCentrale.Size = New System.Drawing.Size(65, 17)
        Me.CheckBox_BddCentrale.TabIndex = 11
        Me.CheckBox_BddCentrale.Text = "Centrale"
        Me.CheckBox_BddCentrale.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_FiltreTitre
        '
        Me.TableLayoutPanel_FiltreTitre.BackColor = System.Drawing.SystemColors.Desktop
        Me.TableLayoutPanel_FiltreTitre.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel_FiltreTitre.ColumnCount = 2
        Me.TableLayoutPanel_FiltreTitre.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_FiltreTitre.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        Me.TableLayoutPanel_FiltreTitre.Controls.Add(Me.Label_Filtre, 1, 0)
        Me.TableLayoutPanel_FiltreTitre.Controls.Add(Me.Label_Legende, 0, 0)
        Me.TableLayoutPanel_FiltreTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel_FiltreTitre.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TableLayoutPanel_FiltreTitre.Location = New System.Drawing.Point(0, 42)
        Me.TableLayoutPanel_FiltreTitre.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_FiltreTitre.Name = "TableLayoutPanel_FiltreTitre"
        Me.TableLayoutPanel_FiltreTitre.RowCount = 1
        Me.TableLayoutPanel_FiltreTitre.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_FiltreTitre.Size = New System.Drawing.Size(254, 17)
        Me.TableLayoutPanel_FiltreTitre.TabIndex = 10
        '
        'Label_Filtre
        '
        Me.Label_Filtre.AutoSize = True
        Me.Label_Filtre.Location = New System.Drawing.Point(161, 2)
        Me.Label_Filtre.Name = "Label_Filtre"
        Me.Label_Filtre.Size = New System.Drawing.Size(26, 12)
        Me.Label_Filtre.TabIndex = 5
        Me.Label_Filtre.Text = "Filtre"
        '
        'Label_Legende
        '
        Me.Label_Legende.AutoSize = True
        Me.Label_Legende.Location = New System.Drawing.Point(5, 2)
        Me.Label_Legende.Name = "Label_Legende"
        Me.Label_Legende.Size = New System.Drawing.Size(40, 12)
        Me.Label_Legende.TabIndex = 4
        Me.Label_Legende.Text = "Légende"
        '
        'ButtonAppliquer
        '
        Me.ButtonAppliquer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonAppliquer.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAppliquer.Location = New System.Drawing.Point(-1, 571)
        Me.ButtonAppliquer.Name = "ButtonAppliquer"
        Me.ButtonAppliquer.Size = New System.Drawing.Size(101, 23)
        Me.ButtonAppliquer.TabIndex = 9
        Me.ButtonAppliquer.Text = "Appliquer les filtres"
        Me.ButtonAppliquer.UseVisualStyleBackColor = True
        '
        'Panel_Filtres
        '
        Me.Panel_Filtres.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_Filtres.AutoScroll = True
        Me.Panel_Filtres.Controls.Add(Me.TableLayoutPanel_Filtres)
        Me.Panel_Filtres.Location = New System.Drawing.Point(0, 59)
        Me.Panel_Filtres.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Filtres.Name = "Panel_Filtres"
        Me.Panel_Filtres.Size = New System.Drawing.Size(257, 509)
        Me.Panel_Filtres.TabIndex = 8
        '
        'TableLayoutPanel_Filtres
        '
        Me.TableLayoutPanel_Filtres.AutoSize = True
        Me.TableLayoutPanel_Filtres.BackColor = System.Drawing.SystemColors.Window
        Me.TableLayoutPanel_Filtres.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel_Filtres.ColumnCount = 2
        Me.TableLayoutPanel_Filtres.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Filtres.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 77.0!))
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Point_Control, 1, 0)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Point_Control, 0, 0)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Balise, 0, 1)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Balise, 1, 1)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Hopital, 0, 2)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Hopital, 1, 2)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Ingenierie, 0, 3)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Site, 0, 4)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Instance, 0, 5)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Ingenierie, 1, 3)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Site, 1, 4)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Instance, 1, 5)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Bataille, 0, 6)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Teleporteur, 0, 7)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Portail, 0, 8)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Bataille, 1, 6)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Teleporteur, 1, 7)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Portail, 1, 8)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Embarquement, 0, 9)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Mission, 0, 10)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Vente_Armure, 0, 11)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Vente_Arme, 0, 12)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Vente_Generale, 0, 13)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Vente_Medical, 0, 14)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Instructeur, 0, 15)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Cantine, 0, 16)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Autre, 0, 17)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Embarquement, 1, 9)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Mission, 1, 10)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Vente_Armure, 1, 11)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Vente_Arme, 1, 12)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Vente_Generale, 1, 13)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Vente_Medical, 1, 14)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Instructeur, 1, 15)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Cantine, 1, 16)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Autre, 1, 17)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Logo, 0, 18)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Logo, 1, 18)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Surplus_Militaire, 0, 19)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Surplus_Militaire, 1, 19)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Bete_Boss, 0, 22)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Bete_Boss, 1, 22)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Canon, 0, 24)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Canon, 1, 24)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Cible_Quete, 0, 25)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Cible_Quete, 1, 25)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Info_Zone, 0, 26)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Info_Zone, 1, 26)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Vehicule, 0, 27)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Vehicule, 1, 27)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Alien, 0, 21)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Alien, 1, 21)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Bete, 0, 23)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.Label_Alien_Boss, 0, 20)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Bete, 1, 23)
        Me.TableLayoutPanel_Filtres.Controls.Add(Me.CheckBox_Alien_Boss, 1, 20)
        Me.TableLayoutPanel_Filtres.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel_Filtres.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_Filtres.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_Filtres.Name = "TableLayoutPanel_Filtres"
        Me.TableLayoutPanel_Filtres.RowCount = 28
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel_Filtres.Size = New System.Drawing.Size(240, 756)
        Me.TableLayoutPanel_Filtres.TabIndex = 4
        '
        'CheckBox_Point_Control
        '
        Me.CheckBox_Point_Control.AutoSize = True
        Me.CheckBox_Point_Control.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox_Point_Control.Location = New System.Drawing.Point(167, 5)
        Me.CheckBox_Point_Control.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Point_Control.Name = "CheckBox_Point_Control"
        Me.CheckBox_Point_Control.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Point_Control.TabIndex = 0
        Me.CheckBox_Point_Control.UseVisualStyleBackColor = False
        '
        'Label_Point_Control
        '
        Me.Label_Point_Control.AutoSize = True
        Me.Label_Point_Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Point_Control.Image = My.Resources.Resource_Points.CONTROL
        Me.Label_Point_Control.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Point_Control.Location = New System.Drawing.Point(5, 5)
        Me.Label_Point_Control.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Point_Control.Name = "Label_Point_Control"
        Me.Label_Point_Control.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Point_Control.Size = New System.Drawing.Size(107, 17)
        Me.Label_Point_Control.TabIndex = 1
        Me.Label_Point_Control.Text = "       Point de Contrôl"
        Me.Label_Point_Control.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Balise
        '
        Me.Label_Balise.AutoSize = True
        Me.Label_Balise.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Balise.Image = My.Resources.Resource_Points.BALISE
        Me.Label_Balise.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Balise.Location = New System.Drawing.Point(5, 30)
        Me.Label_Balise.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Balise.Name = "Label_Balise"
        Me.Label_Balise.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Balise.Size = New System.Drawing.Size(60, 17)
        Me.Label_Balise.TabIndex = 2
        Me.Label_Balise.Text = "       Balise"
        Me.Label_Balise.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Balise
        '
        Me.CheckBox_Balise.AutoSize = True
        Me.CheckBox_Balise.Location = New System.Drawing.Point(167, 30)
        Me.CheckBox_Balise.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Balise.Name = "CheckBox_Balise"
        Me.CheckBox_Balise.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Balise.TabIndex = 3
        Me.CheckBox_Balise.UseVisualStyleBackColor = True
        '
        'Label_Hopital
        '
        Me.Label_Hopital.AutoSize = True
        Me.Label_Hopital.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Hopital.Image = My.Resources.Resource_Points.HOPITAL
        Me.Label_Hopital.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Hopital.Location = New System.Drawing.Point(5, 57)
        Me.Label_Hopital.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Hopital.Name = "Label_Hopital"
        Me.Label_Hopital.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Hopital.Size = New System.Drawing.Size(65, 17)
        Me.Label_Hopital.TabIndex = 2
        Me.Label_Hopital.Text = "       Hôpital"
        Me.Label_Hopital.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Hopital
        '
        Me.CheckBox_Hopital.AutoSize = True
        Me.CheckBox_Hopital.Location = New System.Drawing.Point(167, 57)
        Me.CheckBox_Hopital.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Hopital.Name = "CheckBox_Hopital"
        Me.CheckBox_Hopital.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Hopital.TabIndex = 3
        Me.CheckBox_Hopital.UseVisualStyleBackColor = True
        '
        'Label_Ingenierie
        '
        Me.Label_Ingenierie.AutoSize = True
        Me.Label_Ingenierie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ingenierie.Image = My.Resources.Resource_Points.INGENIERIE
        Me.Label_Ingenierie.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Ingenierie.Location = New System.Drawing.Point(5, 84)
        Me.Label_Ingenierie.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Ingenierie.Name = "Label_Ingenierie"
        Me.Label_Ingenierie.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Ingenierie.Size = New System.Drawing.Size(119, 17)
        Me.Label_Ingenierie.TabIndex = 2
        Me.Label_Ingenierie.Text = "       Sation d'Ingénierie"
        Me.Label_Ingenierie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Site
        '
        Me.Label_Site.AutoSize = True
        Me.Label_Site.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Site.Image = My.Resources.Resource_Points.SITE
        Me.Label_Site.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Site.Location = New System.Drawing.Point(5, 111)
        Me.Label_Site.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Site.Name = "Label_Site"
        Me.Label_Site.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Site.Size = New System.Drawing.Size(116, 17)
        Me.Label_Site.TabIndex = 2
        Me.Label_Site.Text = "       Site Remarquable"
        Me.Label_Site.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Instance
        '
        Me.Label_Instance.AutoSize = True
        Me.Label_Instance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Instance.Image = My.Resources.Resource_Points.INSTANCE
        Me.Label_Instance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Instance.Location = New System.Drawing.Point(5, 138)
        Me.Label_Instance.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Instance.Name = "Label_Instance"
        Me.Label_Instance.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Instance.Size = New System.Drawing.Size(115, 17)
        Me.Label_Instance.TabIndex = 2
        Me.Label_Instance.Text = "       Entrée d'Instance"
        Me.Label_Instance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Ingenierie
        '
        Me.CheckBox_Ingenierie.AutoSize = True
        Me.CheckBox_Ingenierie.Location = New System.Drawing.Point(167, 84)
        Me.CheckBox_Ingenierie.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Ingenierie.Name = "CheckBox_Ingenierie"
        Me.CheckBox_Ingenierie.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Ingenierie.TabIndex = 3
        Me.CheckBox_Ingenierie.UseVisualStyleBackColor = True
        '
        'CheckBox_Site
        '
        Me.CheckBox_Site.AutoSize = True
        Me.CheckBox_Site.Location = New System.Drawing.Point(167, 111)
        Me.CheckBox_Site.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Site.Name = "CheckBox_Site"
        Me.CheckBox_Site.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Site.TabIndex = 3
        Me.CheckBox_Site.UseVisualStyleBackColor = True
        '
        'CheckBox_Instance
        '
        Me.CheckBox_Instance.AutoSize = True
        Me.CheckBox_Instance.Location = New System.Drawing.Point(167, 138)
        Me.CheckBox_Instance.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Instance.Name = "CheckBox_Instance"
        Me.CheckBox_Instance.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Instance.TabIndex = 3
        Me.CheckBox_Instance.UseVisualStyleBackColor = True
        '
        'Label_Bataille
        '
        Me.Label_Bataille.AutoSize = True
        Me.Label_Bataille.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bataille.Image = My.Resources.Resource_Points.BATAILLE
        Me.Label_Bataille.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Bataille.Location = New System.Drawing.Point(5, 165)
        Me.Label_Bataille.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Bataille.Name = "Label_Bataille"
        Me.Label_Bataille.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Bataille.Size = New System.Drawing.Size(131, 19)
        Me.Label_Bataille.TabIndex = 2
        Me.Label_Bataille.Text = "       Entrée du champ de Bataille"
        Me.Label_Bataille.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Teleporteur
        '
        Me.Label_Teleporteur.AutoSize = True
        Me.Label_Teleporteur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Teleporteur.Image = My.Resources.Resource_Points.TELEPORTEUR
        Me.Label_Teleporteur.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Teleporteur.Location = New System.Drawing.Point(5, 192)
        Me.Label_Teleporteur.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Teleporteur.Name = "Label_Teleporteur"
        Me.Label_Teleporteur.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Teleporteur.Size = New System.Drawing.Size(115, 17)
        Me.Label_Teleporteur.TabIndex = 2
        Me.Label_Teleporteur.Text = "       Téléporteur Local"
        Me.Label_Teleporteur.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Portail
        '
        Me.Label_Portail.AutoSize = True
        Me.Label_Portail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Portail.Image = My.Resources.Resource_Points.PORTAIL
        Me.Label_Portail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Portail.Location = New System.Drawing.Point(5, 219)
        Me.Label_Portail.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Portail.Name = "Label_Portail"
        Me.Label_Portail.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Portail.Size = New System.Drawing.Size(120, 17)
        Me.Label_Portail.TabIndex = 2
        Me.Label_Portail.Text = "       Portail Interstellaire"
        Me.Label_Portail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Bataille
        '
        Me.CheckBox_Bataille.AutoSize = True
        Me.CheckBox_Bataille.Location = New System.Drawing.Point(167, 165)
        Me.CheckBox_Bataille.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Bataille.Name = "CheckBox_Bataille"
        Me.CheckBox_Bataille.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Bataille.TabIndex = 3
        Me.CheckBox_Bataille.UseVisualStyleBackColor = True
        '
        'CheckBox_Teleporteur
        '
        Me.CheckBox_Teleporteur.AutoSize = True
        Me.CheckBox_Teleporteur.Location = New System.Drawing.Point(167, 192)
        Me.CheckBox_Teleporteur.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Teleporteur.Name = "CheckBox_Teleporteur"
        Me.CheckBox_Teleporteur.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Teleporteur.TabIndex = 3
        Me.CheckBox_Teleporteur.UseVisualStyleBackColor = True
        '
        'CheckBox_Portail
        '
        Me.CheckBox_Portail.AutoSize = True
        Me.CheckBox_Portail.Location = New System.Drawing.Point(167, 219)
        Me.CheckBox_Portail.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Portail.Name = "CheckBox_Portail"
        Me.CheckBox_Portail.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Portail.TabIndex = 3
        Me.CheckBox_Portail.UseVisualStyleBackColor = True
        '
        'Label_Embarquement
        '
        Me.Label_Embarquement.AutoSize = True
        Me.Label_Embarquement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Embarquement.Image = My.Resources.Resource_Points.EMBARQUEMENT
        Me.Label_Embarquement.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Embarquement.Location = New System.Drawing.Point(5, 246)
        Me.Label_Embarquement.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Embarquement.Name = "Label_Embarquement"
        Me.Label_Embarquement.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Embarquement.Size = New System.Drawing.Size(90, 19)
        Me.Label_Embarquement.TabIndex = 2
        Me.Label_Embarquement.Text = "       Téléporteur d'Embarquement"
        Me.Label_Embarquement.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Mission
        '
        Me.Label_Mission.AutoSize = True
        Me.Label_Mission.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mission.Image = My.Resources.Resource_Points.QUETE
        Me.Label_Mission.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Mission.Location = New System.Drawing.Point(5, 273)
        Me.Label_Mission.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Mission.Name = "Label_Mission"
        Me.Label_Mission.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Mission.Size = New System.Drawing.Size(132, 17)
        Me.Label_Mission.TabIndex = 2
        Me.Label_Mission.Text = "       Indicateur de Mission"
        Me.Label_Mission.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Vente_Armure
        '
        Me.Label_Vente_Armure.AutoSize = True
        Me.Label_Vente_Armure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vente_Armure.Image = My.Resources.Resource_Points.VENDEUR_ARMURE
        Me.Label_Vente_Armure.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Vente_Armure.Location = New System.Drawing.Point(5, 300)
        Me.Label_Vente_Armure.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Vente_Armure.Name = "Label_Vente_Armure"
        Me.Label_Vente_Armure.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Vente_Armure.Size = New System.Drawing.Size(108, 17)
        Me.Label_Vente_Armure.TabIndex = 2
        Me.Label_Vente_Armure.Text = "       Vente d'armures"
        Me.Label_Vente_Armure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Vente_Arme
        '
        Me.Label_Vente_Arme.AutoSize = True
        Me.Label_Vente_Arme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vente_Arme.Image = My.Resources.Resource_Points.VENDEUR_ARME
        Me.Label_Vente_Arme.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Vente_Arme.Location = New System.Drawing.Point(5, 327)
        Me.Label_Vente_Arme.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Vente_Arme.Name = "Label_Vente_Arme"
        Me.Label_Vente_Arme.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Vente_Arme.Size = New System.Drawing.Size(99, 17)
        Me.Label_Vente_Arme.TabIndex = 2
        Me.Label_Vente_Arme.Text = "       Vente d'armes"
        Me.Label_Vente_Arme.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Vente_Generale
        '
        Me.Label_Vente_Generale.AutoSize = True
        Me.Label_Vente_Generale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vente_Generale.Image = My.Resources.Resource_Points.VENDEUR_GENERAL
        Me.Label_Vente_Generale.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Vente_Generale.Location = New System.Drawing.Point(5, 354)
        Me.Label_Vente_Generale.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Vente_Generale.Name = "Label_Vente_Generale"
        Me.Label_Vente_Generale.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Vente_Generale.Size = New System.Drawing.Size(109, 17)
        Me.Label_Vente_Generale.TabIndex = 2
        Me.Label_Vente_Generale.Text = "       Vente générales"
        Me.Label_Vente_Generale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Vente_Medical
        '
        Me.Label_Vente_Medical.AutoSize = True
        Me.Label_Vente_Medical.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vente_Medical.Image = My.Resources.Resource_Points.VENDEUR_MEDICAL
        Me.Label_Vente_Medical.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Vente_Medical.Location = New System.Drawing.Point(5, 381)
        Me.Label_Vente_Medical.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Vente_Medical.Name = "Label_Vente_Medical"
        Me.Label_Vente_Medical.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Vente_Medical.Size = New System.Drawing.Size(108, 17)
        Me.Label_Vente_Medical.TabIndex = 2
        Me.Label_Vente_Medical.Text = "       Matériel médical"
        Me.Label_Vente_Medical.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Instructeur
        '
        Me.Label_Instructeur.AutoSize = True
        Me.Label_Instructeur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Instructeur.Image = My.Resources.Resource_Points.INSTRUCTEUR
        Me.Label_Instructeur.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Instructeur.Location = New System.Drawing.Point(5, 408)
        Me.Label_Instructeur.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Instructeur.Name = "Label_Instructeur"
        Me.Label_Instructeur.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Instructeur.Size = New System.Drawing.Size(82, 17)
        Me.Label_Instructeur.TabIndex = 2
        Me.Label_Instructeur.Text = "       Instructeur"
        Me.Label_Instructeur.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Cantine
        '
        Me.Label_Cantine.AutoSize = True
        Me.Label_Cantine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cantine.Image = My.Resources.Resource_Points.CANTINE
        Me.Label_Cantine.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Cantine.Location = New System.Drawing.Point(5, 435)
        Me.Label_Cantine.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Cantine.Name = "Label_Cantine"
        Me.Label_Cantine.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Cantine.Size = New System.Drawing.Size(68, 17)
        Me.Label_Cantine.TabIndex = 2
        Me.Label_Cantine.Text = "       Cantine"
        Me.Label_Cantine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Autre
        '
        Me.Label_Autre.AutoSize = True
        Me.Label_Autre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Autre.Image = My.Resources.Resource_Points.AUTRES
        Me.Label_Autre.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Autre.Location = New System.Drawing.Point(5, 462)
        Me.Label_Autre.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Autre.Name = "Label_Autre"
        Me.Label_Autre.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Autre.Size = New System.Drawing.Size(103, 17)
        Me.Label_Autre.TabIndex = 2
        Me.Label_Autre.Text = "       Autres / Divers"
        Me.Label_Autre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Embarquement
        '
        Me.CheckBox_Embarquement.AutoSize = True
        Me.CheckBox_Embarquement.Location = New System.Drawing.Point(167, 246)
        Me.CheckBox_Embarquement.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Embarquement.Name = "CheckBox_Embarquement"
        Me.CheckBox_Embarquement.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Embarquement.TabIndex = 3
        Me.CheckBox_Embarquement.UseVisualStyleBackColor = True
        '
        'CheckBox_Mission
        '
        Me.CheckBox_Mission.AutoSize = True
        Me.CheckBox_Mission.Location = New System.Drawing.Point(167, 273)
        Me.CheckBox_Mission.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Mission.Name = "CheckBox_Mission"
        Me.CheckBox_Mission.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Mission.TabIndex = 3
        Me.CheckBox_Mission.UseVisualStyleBackColor = True
        '
        'CheckBox_Vente_Armure
        '
        Me.CheckBox_Vente_Armure.AutoSize = True
        Me.CheckBox_Vente_Armure.Location = New System.Drawing.Point(167, 300)
        Me.CheckBox_Vente_Armure.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Vente_Armure.Name = "CheckBox_Vente_Armure"
        Me.CheckBox_Vente_Armure.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Vente_Armure.TabIndex = 3
        Me.CheckBox_Vente_Armure.UseVisualStyleBackColor = True
        '
        'CheckBox_Vente_Arme
        '
        Me.CheckBox_Vente_Arme.AutoSize = True
        Me.CheckBox_Vente_Arme.Location = New System.Drawing.Point(167, 327)
        Me.CheckBox_Vente_Arme.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Vente_Arme.Name = "CheckBox_Vente_Arme"
        Me.CheckBox_Vente_Arme.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Vente_Arme.TabIndex = 3
        Me.CheckBox_Vente_Arme.UseVisualStyleBackColor = True
        '
        'CheckBox_Vente_Generale
        '
        Me.CheckBox_Vente_Generale.AutoSize = True
        Me.CheckBox_Vente_Generale.Location = New System.Drawing.Point(167, 354)
        Me.CheckBox_Vente_Generale.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Vente_Generale.Name = "CheckBox_Vente_Generale"
        Me.CheckBox_Vente_Generale.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Vente_Generale.TabIndex = 3
        Me.CheckBox_Vente_Generale.UseVisualStyleBackColor = True
        '
        'CheckBox_Vente_Medical
        '
        Me.CheckBox_Vente_Medical.AutoSize = True
        Me.CheckBox_Vente_Medical.Location = New System.Drawing.Point(167, 381)
        Me.CheckBox_Vente_Medical.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Vente_Medical.Name = "CheckBox_Vente_Medical"
        Me.CheckBox_Vente_Medical.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Vente_Medical.TabIndex = 3
        Me.CheckBox_Vente_Medical.UseVisualStyleBackColor = True
        '
        'CheckBox_Instructeur
        '
        Me.CheckBox_Instructeur.AutoSize = True
        Me.CheckBox_Instructeur.Location = New System.Drawing.Point(167, 408)
        Me.CheckBox_Instructeur.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Instructeur.Name = "CheckBox_Instructeur"
        Me.CheckBox_Instructeur.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Instructeur.TabIndex = 3
        Me.CheckBox_Instructeur.UseVisualStyleBackColor = True
        '
        'CheckBox_Cantine
        '
        Me.CheckBox_Cantine.AutoSize = True
        Me.CheckBox_Cantine.Location = New System.Drawing.Point(167, 435)
        Me.CheckBox_Cantine.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Cantine.Name = "CheckBox_Cantine"
        Me.CheckBox_Cantine.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Cantine.TabIndex = 3
        Me.CheckBox_Cantine.UseVisualStyleBackColor = True
        '
        'CheckBox_Autre
        '
        Me.CheckBox_Autre.AutoSize = True
        Me.CheckBox_Autre.Location = New System.Drawing.Point(167, 462)
        Me.CheckBox_Autre.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Autre.Name = "CheckBox_Autre"
        Me.CheckBox_Autre.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Autre.TabIndex = 3
        Me.CheckBox_Autre.UseVisualStyleBackColor = True
        '
        'Label_Logo
        '
        Me.Label_Logo.AutoSize = True
        Me.Label_Logo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Logo.Image = My.Resources.Resource_Points.LOGO
        Me.Label_Logo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Logo.Location = New System.Drawing.Point(5, 489)
        Me.Label_Logo.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Logo.Name = "Label_Logo"
        Me.Label_Logo.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Logo.Size = New System.Drawing.Size(56, 17)
        Me.Label_Logo.TabIndex = 2
        Me.Label_Logo.Text = "       Logo"
        Me.Label_Logo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Logo
        '
        Me.CheckBox_Logo.AutoSize = True
        Me.CheckBox_Logo.Location = New System.Drawing.Point(167, 489)
        Me.CheckBox_Logo.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Logo.Name = "CheckBox_Logo"
        Me.CheckBox_Logo.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Logo.TabIndex = 3
        Me.CheckBox_Logo.UseVisualStyleBackColor = True
        '
        'Label_Surplus_Militaire
        '
        Me.Label_Surplus_Militaire.AutoSize = True
        Me.Label_Surplus_Militaire.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Surplus_Militaire.Image = My.Resources.Resource_Points.SURPLUS_MILITAIRE
        Me.Label_Surplus_Militaire.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Surplus_Militaire.Location = New System.Drawing.Point(5, 516)
        Me.Label_Surplus_Militaire.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Surplus_Militaire.Name = "Label_Surplus_Militaire"
        Me.Label_Surplus_Militaire.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Surplus_Militaire.Size = New System.Drawing.Size(105, 17)
        Me.Label_Surplus_Militaire.TabIndex = 2
        Me.Label_Surplus_Militaire.Text = "       Surplus Militaire"
        Me.Label_Surplus_Militaire.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Surplus_Militaire
        '
        Me.CheckBox_Surplus_Militaire.AutoSize = True
        Me.CheckBox_Surplus_Militaire.Location = New System.Drawing.Point(167, 516)
        Me.CheckBox_Surplus_Militaire.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Surplus_Militaire.Name = "CheckBox_Surplus_Militaire"
        Me.CheckBox_Surplus_Militaire.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Surplus_Militaire.TabIndex = 3
        Me.CheckBox_Surplus_Militaire.UseVisualStyleBackColor = True
        '
        'Label_Bete_Boss
        '
        Me.Label_Bete_Boss.AutoSize = True
        Me.Label_Bete_Boss.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bete_Boss.Image = My.Resources.Resource_Points.BETE_BOSS
        Me.Label_Bete_Boss.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Bete_Boss.Location = New System.Drawing.Point(5, 597)
        Me.Label_Bete_Boss.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Bete_Boss.Name = "Label_Bete_Boss"
        Me.Label_Bete_Boss.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Bete_Boss.Size = New System.Drawing.Size(80, 17)
        Me.Label_Bete_Boss.TabIndex = 6
        Me.Label_Bete_Boss.Text = "       Bête Boss"
        Me.Label_Bete_Boss.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Bete_Boss
        '
        Me.CheckBox_Bete_Boss.AutoSize = True
        Me.CheckBox_Bete_Boss.Location = New System.Drawing.Point(167, 597)
        Me.CheckBox_Bete_Boss.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Bete_Boss.Name = "CheckBox_Bete_Boss"
        Me.CheckBox_Bete_Boss.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Bete_Boss.TabIndex = 7
        Me.CheckBox_Bete_Boss.UseVisualStyleBackColor = True
        '
        'Label_Canon
        '
        Me.Label_Canon.AutoSize = True
        Me.Label_Canon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Canon.Image = My.Resources.Resource_Points.CANON
        Me.Label_Canon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Canon.Location = New System.Drawing.Point(5, 651)
        Me.Label_Canon.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Canon.Name = "Label_Canon"
        Me.Label_Canon.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Canon.Size = New System.Drawing.Size(100, 17)
        Me.Label_Canon.TabIndex = 6
        Me.Label_Canon.Text = "       Canon/Mortier"
        Me.Label_Canon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Canon
        '
        Me.CheckBox_Canon.AutoSize = True
        Me.CheckBox_Canon.Location = New System.Drawing.Point(167, 651)
        Me.CheckBox_Canon.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Canon.Name = "CheckBox_Canon"
        Me.CheckBox_Canon.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Canon.TabIndex = 7
        Me.CheckBox_Canon.UseVisualStyleBackColor = True
        '
        'Label_Cible_Quete
        '
        Me.Label_Cible_Quete.AutoSize = True
        Me.Label_Cible_Quete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cible_Quete.Image = My.Resources.Resource_Points.CIBLE_QUETE
        Me.Label_Cible_Quete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Cible_Quete.Location = New System.Drawing.Point(5, 678)
        Me.Label_Cible_Quete.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Cible_Quete.Name = "Label_Cible_Quete"
        Me.Label_Cible_Quete.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Cible_Quete.Size = New System.Drawing.Size(102, 17)
        Me.Label_Cible_Quete.TabIndex = 6
        Me.Label_Cible_Quete.Text = "       Cible de Quête"
        Me.Label_Cible_Quete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Cible_Quete
        '
        Me.CheckBox_Cible_Quete.AutoSize = True
        Me.CheckBox_Cible_Quete.Location = New System.Drawing.Point(167, 678)
        Me.CheckBox_Cible_Quete.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Cible_Quete.Name = "CheckBox_Cible_Quete"
        Me.CheckBox_Cible_Quete.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Cible_Quete.TabIndex = 7
        Me.CheckBox_Cible_Quete.UseVisualStyleBackColor = True
        '
        'Label_Info_Zone
        '
        Me.Label_Info_Zone.AutoSize = True
        Me.Label_Info_Zone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Info_Zone.Image = My.Resources.Resource_Points.INFO_ZONE
        Me.Label_Info_Zone.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Info_Zone.Location = New System.Drawing.Point(5, 705)
        Me.Label_Info_Zone.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Info_Zone.Name = "Label_Info_Zone"
        Me.Label_Info_Zone.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Info_Zone.Size = New System.Drawing.Size(117, 17)
        Me.Label_Info_Zone.TabIndex = 6
        Me.Label_Info_Zone.Text = "       Informations Zone"
        Me.Label_Info_Zone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Info_Zone
        '
        Me.CheckBox_Info_Zone.AutoSize = True
        Me.CheckBox_Info_Zone.Location = New System.Drawing.Point(167, 705)
        Me.CheckBox_Info_Zone.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Info_Zone.Name = "CheckBox_Info_Zone"
        Me.CheckBox_Info_Zone.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Info_Zone.TabIndex = 7
        Me.CheckBox_Info_Zone.UseVisualStyleBackColor = True
        '
        'Label_Vehicule
        '
        Me.Label_Vehicule.AutoSize = True
        Me.Label_Vehicule.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vehicule.Image = My.Resources.Resource_Points.VEHICULE
        Me.Label_Vehicule.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Vehicule.Location = New System.Drawing.Point(5, 732)
        Me.Label_Vehicule.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Vehicule.Name = "Label_Vehicule"
        Me.Label_Vehicule.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Vehicule.Size = New System.Drawing.Size(73, 17)
        Me.Label_Vehicule.TabIndex = 6
        Me.Label_Vehicule.Text = "       Véhicule"
        Me.Label_Vehicule.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Vehicule
        '
        Me.CheckBox_Vehicule.AutoSize = True
        Me.CheckBox_Vehicule.Location = New System.Drawing.Point(167, 732)
        Me.CheckBox_Vehicule.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Vehicule.Name = "CheckBox_Vehicule"
        Me.CheckBox_Vehicule.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Vehicule.TabIndex = 7
        Me.CheckBox_Vehicule.UseVisualStyleBackColor = True
        '
        'Label_Alien
        '
        Me.Label_Alien.AutoSize = True
        Me.Label_Alien.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alien.Image = My.Resources.Resource_Points.ALIEN
        Me.Label_Alien.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alien.Location = New System.Drawing.Point(5, 570)
        Me.Label_Alien.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Alien.Name = "Label_Alien"
        Me.Label_Alien.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Alien.Size = New System.Drawing.Size(55, 17)
        Me.Label_Alien.TabIndex = 4
        Me.Label_Alien.Text = "       Alien"
        Me.Label_Alien.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Alien
        '
        Me.CheckBox_Alien.AutoSize = True
        Me.CheckBox_Alien.Location = New System.Drawing.Point(167, 570)
        Me.CheckBox_Alien.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Alien.Name = "CheckBox_Alien"
        Me.CheckBox_Alien.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Alien.TabIndex = 5
        Me.CheckBox_Alien.UseVisualStyleBackColor = True
        '
        'Label_Bete
        '
        Me.Label_Bete.AutoSize = True
        Me.Label_Bete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bete.Image = My.Resources.Resource_Points.BETE
        Me.Label_Bete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Bete.Location = New System.Drawing.Point(5, 624)
        Me.Label_Bete.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Bete.Name = "Label_Bete"
        Me.Label_Bete.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Bete.Size = New System.Drawing.Size(54, 17)
        Me.Label_Bete.TabIndex = 6
        Me.Label_Bete.Text = "       Bête"
        Me.Label_Bete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Alien_Boss
        '
        Me.Label_Alien_Boss.AutoSize = True
        Me.Label_Alien_Boss.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alien_Boss.Image = My.Resources.Resource_Points.ALIEN_BOSS
        Me.Label_Alien_Boss.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Alien_Boss.Location = New System.Drawing.Point(5, 543)
        Me.Label_Alien_Boss.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Alien_Boss.Name = "Label_Alien_Boss"
        Me.Label_Alien_Boss.Padding = New System.Windows.Forms.Padding(2)
        Me.Label_Alien_Boss.Size = New System.Drawing.Size(81, 17)
        Me.Label_Alien_Boss.TabIndex = 6
        Me.Label_Alien_Boss.Text = "       Alien Boss"
        Me.Label_Alien_Boss.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox_Bete
        '
        Me.CheckBox_Bete.AutoSize = True
        Me.CheckBox_Bete.Location = New System.Drawing.Point(167, 624)
        Me.CheckBox_Bete.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Bete.Name = "CheckBox_Bete"
        Me.CheckBox_Bete.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Bete.TabIndex = 7
        Me.CheckBox_Bete.UseVisualStyleBackColor = True
        '
        'CheckBox_Alien_Boss
        '
        Me.CheckBox_Alien_Boss.AutoSize = True
        Me.CheckBox_Alien_Boss.Location = New System.Drawing.Point(167, 543)
        Me.CheckBox_Alien_Boss.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.CheckBox_Alien_Boss.Name = "CheckBox_Alien_Boss"
        Me.CheckBox_Alien_Boss.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Alien_Boss.TabIndex = 7
        Me.CheckBox_Alien_Boss.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel_FiltreBdd
        '
        Me.TableLayoutPanel_FiltreBdd.BackColor = System.Drawing.SystemColors.Desktop
        Me.TableLayoutPanel_FiltreBdd.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel_FiltreBdd.ColumnCount = 1
        Me.TableLayoutPanel_FiltreBdd.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_FiltreBdd.Controls.Add(Me.Label_Bdd, 0, 0)
        Me.TableLayoutPanel_FiltreBdd.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel_FiltreBdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel_FiltreBdd.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TableLayoutPanel_FiltreBdd.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel_FiltreBdd.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_FiltreBdd.Name = "TableLayoutPanel_FiltreBdd"
        Me.TableLayoutPanel_FiltreBdd.RowCount = 1
        Me.TableLayoutPanel_FiltreBdd.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_FiltreBdd.Size = New System.Drawing.Size(254, 17)
        Me.TableLayoutPanel_FiltreBdd.TabIndex = 7
        '
        'Label_Bdd
        '
        Me.Label_Bdd.AutoSize = True
        Me.Label_Bdd.Location = New System.Drawing.Point(5, 2)
        Me.Label_Bdd.Name = "Label_Bdd"
        Me.Label_Bdd.Size = New System.Drawing.Size(80, 12)
        Me.Label_Bdd.TabIndex = 5
        Me.Label_Bdd.Text = "Bases de données"
        '
        'TabPage_Recherche
        '
        Me.TabPage_Recherche.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage_Recherche.Controls.Add(Me.DataGridView_Result)
        Me.TabPage_Recherche.Controls.Add(Me.Button_Chercher)
        Me.TabPage_Recherche.Controls.Add(Me.Button_Initialiser)
        Me.TabPage_Recherche.Controls.Add(Me.TextBox_Recherche_Titre)
        Me.TabPage_Recherche.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Recherche.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage_Recherche.Name = "TabPage_Recherche"
        Me.TabPage_Recherche.Size = New System.Drawing.Size(254, 594)
        Me.TabPage_Recherche.TabIndex = 2
        Me.TabPage_Recherche.Text = " Recherche "
        Me.TabPage_Recherche.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.Desktop
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label_Rechercher, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(254, 17)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'Label_Rechercher
        '
        Me.Label_Rechercher.AutoSize = True
        Me.Label_Rechercher.Location = New System.Drawing.Point(5, 2)
        Me.Label_Rechercher.Name = "Label_Rechercher"
        Me.Label_Rechercher.Size = New System.Drawing.Size(97, 12)
        Me.Label_Rechercher.TabIndex = 4
        Me.Label_Rechercher.Text = "Recherche sur la carte"
        '
        'DataGridView_Result
        '
        Me.DataGridView_Result.AllowUserToAddRows = False
        Me.DataGridView_Result.AllowUserToDeleteRows = False
        Me.DataGridView_Result.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView_Result.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_Result.Location = New System.Drawing.Point(0, 82)
        Me.DataGridView_Result.Name = "DataGridView_Result"
        Me.DataGridView_Result.ReadOnly = True
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView_Result.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_Result.Size = New System.Drawing.Size(254, 515)
        Me.DataGridView_Result.TabIndex = 4
        '
        'Button_Chercher
        '
        Me.Button_Chercher.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Chercher.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Chercher.Location = New System.Drawing.Point(181, 53)
        Me.Button_Chercher.Name = "Button_Chercher"
        Me.Button_Chercher.Size = New System.Drawing.Size(70, 23)
        Me.Button_Chercher.TabIndex = 3
        Me.Button_Chercher.Text = "Chercher"
        Me.Button_Chercher.UseVisualStyleBackColor = True
        '
        'Button_Initialiser
        '
        Me.Button_Initialiser.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Initialiser.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Initialiser.Location = New System.Drawing.Point(100, 53)
        Me.Button_Initialiser.Name = "Button_Initialiser"
        Me.Button_Initialiser.Size = New System.Drawing.Size(70, 23)
        Me.Button_Initialiser.TabIndex = 2
        Me.Button_Initialiser.Text = "Initialiser"
        Me.Button_Initialiser.UseVisualStyleBackColor = True
        '
        'TextBox_Recherche_Titre
        '
        Me.TextBox_Recherche_Titre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Recherche_Titre.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox_Recherche_Titre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Recherche_Titre.Location = New System.Drawing.Point(1, 27)
        Me.TextBox_Recherche_Titre.Name = "TextBox_Recherche_Titre"
        Me.TextBox_Recherche_Titre.Size = New System.Drawing.Size(253, 20)
        Me.TextBox_Recherche_Titre.TabIndex = 0
        '
        'Panel_Map
        '
        Me.Panel_Map.AutoScroll = True
        Me.Panel_Map.Controls.Add(Me.PictureBox_Map)
        Me.Panel_Map.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Map.Location = New System.Drawing.Point(46, 24)
        Me.Panel_Map.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Map.Name = "Panel_Map"
        Me.Panel_Map.Size = New System.Drawing.Size(746, 620)
        Me.Panel_Map.TabIndex = 10
        '
        'PictureBox_Map
        '
        Me.PictureBox_Map.InitialImage = Nothing
        Me.PictureBox_Map.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_Map.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox_Map.Name = "PictureBox_Map"
        Me.PictureBox_Map.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox_Map.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Map.TabIndex = 0
        Me.PictureBox_Map.TabStop = False
        '
        'ContextMenuStrip_Map
        '
        Me.ContextMenuStrip_Map.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InformationsToolStripMenuItem, Me.ModifierToolStripMenuItem, Me.SupprimerToolStripMenuItem, Me.ToolStripSeparator2, Me.ProposerToolStripMenuItem, Me.ToolStripSeparator1, Me.FermerToolStripMenuItem})
        Me.ContextMenuStrip_Map.Name = "ContextMenuStrip_Map"
        Me.ContextMenuStrip_Map.Size = New System.Drawing.Size(187, 148)
        '
        'InformationsToolStripMenuItem
        '
        Me.InformationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TitreToolStripMenuItem, Me.CoordonneeXToolStripMenuItem, Me.CoordonneeYToolStripMenuItem, Me.CommentairesToolStripMenuItem, Me.ProposeParToolStripMenuItem, Me.MisaJourParToolStripMenuItem})
        Me.InformationsToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.InformationsToolStripMenuItem.Image = My.Resources.Resources.LOUPE
        Me.InformationsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InformationsToolStripMenuItem.Name = "InformationsToolStripMenuItem"
        Me.InformationsToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.InformationsToolStripMenuItem.Text = "Informations"
        '
        'TitreToolStripMenuItem
        '
        Me.TitreToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TitreToolStripMenuItem.Name = "TitreToolStripMenuItem"
        Me.TitreToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.TitreToolStripMenuItem.Text = "Titre"
        '
        'CoordonneeXToolStripMenuItem
        '
        Me.CoordonneeXToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CoordonneeXToolStripMenuItem.Name = "CoordonneeXToolStripMenuItem"
        Me.CoordonneeXToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CoordonneeXToolStripMenuItem.Text = "CoordonneeX"
        '
        'CoordonneeYToolStripMenuItem
        '
        Me.CoordonneeYToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CoordonneeYToolStripMenuItem.Name = "CoordonneeYToolStripMenuItem"
        Me.CoordonneeYToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CoordonneeYToolStripMenuItem.Text = "CoordonneeY"
        '
        'CommentairesToolStripMenuItem
        '
        Me.CommentairesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetailsCommentairesToolStripMenuItem})
        Me.CommentairesToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CommentairesToolStripMenuItem.Name = "CommentairesToolStripMenuItem"
        Me.CommentairesToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CommentairesToolStripMenuItem.Text = "Commentaires"
        '
        'DetailsCommentairesToolStripMenuItem
        '
        Me.DetailsCommentairesToolStripMenuItem.Name = "DetailsCommentairesToolStripMenuItem"
        Me.DetailsCommentairesToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.DetailsCommentairesToolStripMenuItem.Text = "DetailsCommentaires"
        '
        'ModifierToolStripMenuItem
        '
        Me.ModifierToolStripMenuItem.Image = My.Resources.Resources.EDITER
        Me.ModifierToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ModifierToolStripMenuItem.Name = "ModifierToolStripMenuItem"
        Me.ModifierToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ModifierToolStripMenuItem.Text = "Modifier"
        '
        'SupprimerToolStripMenuItem
        '
        Me.SupprimerToolStripMenuItem.Image = My.Resources.Resources.SUPPRIMER
        Me.SupprimerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SupprimerToolStripMenuItem.Name = "SupprimerToolStripMenuItem"
        Me.SupprimerToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.SupprimerToolStripMenuItem.Text = "Supprimer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(183, 6)
        '
        'ProposerToolStripMenuItem
        '
        Me.ProposerToolStripMenuItem.Image = My.Resources.Resources.PROPOSER
        Me.ProposerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ProposerToolStripMenuItem.Name = "ProposerToolStripMenuItem"
        Me.ProposerToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ProposerToolStripMenuItem.Text = "Proposer point (web)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(183, 6)
        '
        'FermerToolStripMenuItem
        '
        Me.FermerToolStripMenuItem.Name = "FermerToolStripMenuItem"
        Me.FermerToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.FermerToolStripMenuItem.Text = "Fermer"
        '
        'Panel_InfoBulle
        '
        Me.Panel_InfoBulle.AutoSize = True
        Me.Panel_InfoBulle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_InfoBulle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel_InfoBulle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_InfoBulle.Controls.Add(Me.Label_DetailBulle)
        Me.Panel_InfoBulle.Controls.Add(Me.Label_TitreBulle)
        Me.Panel_InfoBulle.Controls.Add(Me.PictureBox_Bulle)
        Me.Panel_InfoBulle.Location = New System.Drawing.Point(717, 12)
        Me.Panel_InfoBulle.Name = "Panel_InfoBulle"
        Me.Panel_InfoBulle.Size = New System.Drawing.Size(91, 41)
        Me.Panel_InfoBulle.TabIndex = 1
        '
        'Label_DetailBulle
        '
        Me.Label_DetailBulle.AutoSize = True
        Me.Label_DetailBulle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DetailBulle.Location = New System.Drawing.Point(2, 22)
        Me.Label_DetailBulle.Margin = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.Label_DetailBulle.Name = "Label_DetailBulle"
        Me.Label_DetailBulle.Size = New System.Drawing.Size(51, 12)
        Me.Label_DetailBulle.TabIndex = 2
        Me.Label_DetailBulle.Text = "Detail Bulle"
        '
        'Label_TitreBulle
        '
        Me.Label_TitreBulle.AutoSize = True
        Me.Label_TitreBulle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TitreBulle.Location = New System.Drawing.Point(24, 8)
        Me.Label_TitreBulle.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TitreBulle.Name = "Label_TitreBulle"
        Me.Label_TitreBulle.Size = New System.Drawing.Size(65, 13)
        Me.Label_TitreBulle.TabIndex = 1
        Me.Label_TitreBulle.Text = "Titre Bulle"
        '
        'PictureBox_Bulle
        '
        Me.PictureBox_Bulle.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox_Bulle.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox_Bulle.Name = "PictureBox_Bulle"
        Me.PictureBox_Bulle.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox_Bulle.TabIndex = 0
        Me.PictureBox_Bulle.TabStop = False
        '
        'ProposeParToolStripMenuItem
        '
        Me.ProposeParToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogininsertToolStripMenuItem})
        Me.ProposeParToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ProposeParToolStripMenuItem.Name = "ProposeParToolStripMenuItem"
        Me.ProposeParToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ProposeParToolStripMenuItem.Text = "Proposé par"
        '
        'MisaJourParToolStripMenuItem
        '
        Me.MisaJourParToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoginupdateToolStripMenuItem})
        Me.MisaJourParToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.MisaJourParToolStripMenuItem.Name = "MisaJourParToolStripMenuItem"
        Me.MisaJourParToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.MisaJourParToolStripMenuItem.Text = "Mis à jour par"
        '
        'LogininsertToolStripMenuItem
        '
        Me.LogininsertToolStripMenuItem.Name = "LogininsertToolStripMenuItem"
        Me.LogininsertToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LogininsertToolStripMenuItem.Text = "logininsert"
        '
        'LoginupdateToolStripMenuItem
        '
        Me.LoginupdateToolStripMenuItem.Name = "LoginupdateToolStripMenuItem"
        Me.LoginupdateToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LoginupdateToolStripMenuItem.Text = "loginupdate"
        '
        'FormMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1054, 666)
        Me.Controls.Add(Me.Panel_InfoBulle)
        Me.Controls.Add(Me.Panel_Map)
        Me.Controls.Add(Me.TabControl_Tool)
        Me.Controls.Add(Me.Barre_outils)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "FormMaster"
        Me.Opacity = 0
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " TR Explorer"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.Barre_outils.ResumeLayout(False)
        Me.Barre_outils.PerformLayout()
        Me.TabControl_Tool.ResumeLayout(False)
        Me.TabPage_Cartes.ResumeLayout(False)
        Me.TableLayoutPanel_Cartes.ResumeLayout(False)
        Me.TableLayoutPanel_Cartes.PerformLayout()
        Me.TabPage_Filtres.ResumeLayout(False)
        Me.TabPage_Filtres.PerformLayout()
        Me.TableLayoutPanel_FiltreTitre.ResumeLayout(False)
        Me.TableLayoutPanel_FiltreTitre.PerformLayout()
        Me.Panel_Filtres.ResumeLayout(False)
        Me.Panel_Filtres.PerformLayout()
        Me.TableLayoutPanel_Filtres.ResumeLayout(False)
        Me.TableLayoutPanel_Filtres.PerformLayout()
        Me.TableLayoutPanel_FiltreBdd.ResumeLayout(False)
        Me.TableLayoutPanel_FiltreBdd.PerformLayout()
        Me.TabPage_Recherche.ResumeLayout(False)
        Me.TabPage_Recherche.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.DataGridView_Result, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Map.ResumeLayout(False)
        CType(Me.PictureBox_Map, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip_Map.ResumeLayout(False)
        Me.Panel_InfoBulle.ResumeLayout(False)
        Me.Panel_InfoBulle.PerformLayout()
        CType(Me.PictureBox_Bulle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
