Imports System.Reflection
Imports Tr_Explorer

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the main form as the program starts it (its default instance), the
''' map opened from its tree, the events of its controls, and the answers to its dialogs.
''' </summary>
Module Aide

    'Le programme est copié ici, avec Data, Maps et Cursors ; Application.StartupPath est celui de l'hôte de test
    Public ReadOnly DOSSIER As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c)
    Public ReadOnly DOSSIER_DATA As String = IO.Path.Combine(DOSSIER, "Data")

    'Démarre la fenêtre principale dans la langue donnée et attend que l'arbre des maps soit rempli
    Public Function Demarre(Optional ByVal StrLangue As String = "FR") As FormMaster
        Ferme(Nothing)
        ConfigDuProgramme()
        Global.Tr_Explorer.My.MySettings.Default.Code_Langue = StrLangue
        Dim f As FormMaster = Global.Tr_Explorer.My.MyProject.Forms.FormMaster
        For Each champ As FieldInfo In GetType(FormMaster).GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
            If champ.FieldType Is GetType(String) AndAlso CStr(champ.GetValue(f)) Like Application.StartupPath & "*" Then
                champ.SetValue(f, DOSSIER & CStr(champ.GetValue(f)).Substring(Application.StartupPath.Length))
            End If
        Next
        f.Show()
        Attend(Function() f.TreeView_Map.Nodes.Count = 2)
        Return f
    End Function

    'Sous Mono, les paramètres de l'utilisateur s'enregistrent et se relisent par-dessus la configuration de l'assembly
    'd'entrée (TrExplorer.exe.config pour le programme) ; l'hôte de test n'en a pas et prendrait celle de System.dll
    Private Sub ConfigDuProgramme()
        Dim fournisseur As Object = Global.Tr_Explorer.My.MySettings.Default.Providers("LocalFileSettingsProvider")
        Dim impl As Object = fournisseur.GetType.GetField("impl", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(fournisseur)
        impl.GetType.GetMethod("CreateExeMap", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(impl, Nothing)
        Dim carte As Configuration.ExeConfigurationFileMap = impl.GetType.GetField("exeMapCurrent", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(impl)
        Dim StrConfig As String = IO.Path.Combine(DOSSIER, "TrExplorer.exe.config")
        If carte.ExeConfigFilename = StrConfig Then Exit Sub
        carte.ExeConfigFilename = StrConfig
        Global.Tr_Explorer.My.MySettings.Default.Reload()
    End Sub

    'Remet la base personnelle livrée (les tests écrivent MYBDD.xml)
    Public Sub RestaureBdd()
        Static StrOrigine As String = IO.File.ReadAllText(IO.Path.Combine(DOSSIER_DATA, "MYBDD.xml"))
        IO.File.WriteAllText(IO.Path.Combine(DOSSIER_DATA, "MYBDD.xml"), StrOrigine)
    End Sub

    'Libère les fenêtres du programme (un test suivant peut tourner sur un autre fil, ou suivre un test en échec)
    Public Sub Ferme(ByVal f As FormMaster)
        With Global.Tr_Explorer.My.MyProject.Forms
            .FormEdition = Nothing
            .FormParametres = Nothing
            .AboutBox = Nothing
            .FormLoader = Nothing
            .FormMaster = Nothing
        End With
        RestaureBdd()
    End Sub

    Public Sub Attend(ByVal condition As Func(Of Boolean))
        Dim fin As Date = Now.AddSeconds(20)
        While Not condition() AndAlso Now < fin
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(condition())
    End Sub

    'Appelle une méthode protégée ou privée (un événement d'un contrôle, un gestionnaire du programme)
    Public Function Appelle(ByVal objet As Object, ByVal StrMethode As String, ParamArray args() As Object) As Object
        Dim t As Type = objet.GetType
        While t.GetMethod(StrMethode, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public) Is Nothing
            t = t.BaseType
        End While
        Return t.GetMethod(StrMethode, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(objet, args)
    End Function

    'Ouvre une map par double-clic sur sa feuille de l'arbre
    Public Sub OuvreMap(ByVal f As FormMaster, ByVal StrTag As String)
        For Each planete As TreeNode In f.TreeView_Map.Nodes
            For Each region As TreeNode In planete.Nodes
                For Each map As TreeNode In region.Nodes
                    If map.Tag.ToString.Split("¤"c)(3) = StrTag Then f.TreeView_Map.SelectedNode = map
                Next
            Next
        Next
        Appelle(f.TreeView_Map, "OnDoubleClick", EventArgs.Empty)
    End Sub

    Public Function Clic(ByVal x As Integer, ByVal y As Integer, Optional ByVal bouton As MouseButtons = MouseButtons.Left) As MouseEventArgs
        Return New MouseEventArgs(bouton, 1, x, y, 0)
    End Function

    'Les points affichés sur la map : leur ligne de base
    Public Function Points(ByVal f As FormMaster) As List(Of DataRow)
        Dim liste As New List(Of DataRow)
        For Each c As Control In f.PictureBox_Map.Controls
            liste.Add(CType(c.Tag, DataRow))
        Next
        Return liste
    End Function

    'Ouvre le menu du point de ce titre comme un clic droit sous Mono (qui donne d'abord la source), rend l'icône du point
    Public Function Menu(ByVal f As FormMaster, ByVal StrTitre As String) As PictureBox
        Dim pict As PictureBox = f.PictureBox_Map.Controls.Cast(Of PictureBox).First(Function(c) CType(c.Tag, DataRow)("TITRE_FR").ToString = StrTitre)
        Appelle(f.ContextMenuStrip_Map, "SetSourceControl", pict)
        f.ContextMenuStrip_Map.Show(pict, New Point(2, 2))
        f.ContextMenuStrip_Map.Close()
        Return pict
    End Function

    'Centre de l'icône du point de ce titre
    Public Function Centre(ByVal f As FormMaster, ByVal StrTitre As String) As Point
        Dim pict As Control = f.PictureBox_Map.Controls.Cast(Of Control).First(Function(c) CType(c.Tag, DataRow)("TITRE_FR").ToString = StrTitre)
        Return New Point(pict.Left + pict.Width \ 2, pict.Top + pict.Height \ 2)
    End Function

    Public Function Titres(ByVal f As FormMaster) As String
        Return String.Join(",", Points(f).Select(Function(r) r("TITRE_FR").ToString).OrderBy(Function(s) s))
    End Function

    ''' <summary>
    ''' Runs the action on the next modal window that opens (an edit window or a message box), on
    ''' the UI thread, while the code under test waits in ShowDialog.
    ''' </summary>
    Public Sub Repond(ByVal action As Action(Of Form))
        Dim dejaOuverte As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(fenetre) fenetre.Modal)
        Dim minuterie As New Timer With {.Interval = 50}
        AddHandler minuterie.Tick, Sub()
                                       Dim modale As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(fenetre) fenetre.Modal)
                                       If modale Is Nothing OrElse modale Is dejaOuverte Then Exit Sub
                                       minuterie.Stop()
                                       action(modale)
                                   End Sub
        minuterie.Start()
    End Sub

    'Texte d'une boîte de message (Mono) ; la ferme avec la réponse donnée
    Public Function TexteMessage(ByVal boite As Form, Optional ByVal reponse As DialogResult = DialogResult.OK) As String
        Dim StrTexte As String = boite.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(boite)
        boite.DialogResult = reponse
        Return StrTexte
    End Function

End Module
