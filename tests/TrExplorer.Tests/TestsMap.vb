Imports Tr_Explorer

Public Class TestsMap

    <Fact>
    Public Sub OuvrirMap_AfficheSesPointsAuxBonsPixels()
        Dim f As FormMaster = Demarre()
        OuvreMap(f, "PLAINES_NORD")
        ' The map opens at 800 by 600 pixels, and every pixel expectation below relies on that
        ' size.
        Assert.Equal(New Size(800, 600), f.PictureBox_Map.Size)
        'Carte de -500 à 1500 en x, de 800 à -400 en y, sur 800 x 600 pixels
        Assert.Equal("-500.0;800.0", f.CoordonneesTr(0, 0))
        ' In x, 2000 units over 800 pixels gives 2.5 units per pixel; in y, 1200 units over 600
        ' pixels gives 2 per pixel, and y falls as the pixel row grows.
        Assert.Equal("1500.0;-400.0", f.CoordonneesTr(800, 600))
        Assert.Equal(New Point(300, 150), Centre(f, "Hôpital du camp"))
        ' Pixel (300, 150) gives x = -500 + 300 × 2.5 = 250 and y = 800 - 150 × 2 = 500.
        Assert.Equal("250.0;500.0", f.CoordonneesTr(300, 150))
        ' Titres is compared with an alphabetically sorted list, so it yields the titles sorted
        ' and comma-joined; all six points show right after opening.
        Assert.Equal("Chef des pillards,Balise de la colline,Hôpital du camp,Mission du sergent,Nid de pillards,Vieille tour".Split(","c).OrderBy(Function(s) s), Titres(f).Split(","c))
        Assert.True(f.Pt_Zoom_In.Enabled AndAlso f.Button_Chercher.Enabled AndAlso f.EnregistrerToolStripMenuItem.Enabled)
        'Bornes décimales, lues avec le point
        OuvreMap(f, "CRATERE")
        ' Opening a second map on the same form replaces the first; here the scale is 1 unit per
        ' pixel on both axes.
        Assert.Equal("0.5;600.5", f.CoordonneesTr(0, 0))
        Assert.Equal("800.5;0.5", f.CoordonneesTr(800, 600))
        ' This map has no points, so none of the PLAINES_NORD points carry over.
        Assert.Empty(Points(f))
        Ferme(f)
    End Sub

    <Fact>
    Public Sub Appliquer_CacheLesTypesEtLaBaseDecoches()
        Dim f As FormMaster = Demarre()
        OuvreMap(f, "PLAINES_NORD")
        f.TabControl_Tool.SelectedTab = f.TabPage_Filtres
        f.CheckBox_Alien.Checked = False
        f.CheckBox_Hopital.Checked = False
        ' Unchecking the ALIEN and hospital types hides Nid de pillards and Hôpital du camp.
        f.ButtonAppliquer.PerformClick()
        Assert.Equal("Balise de la colline,Chef des pillards,Mission du sergent,Vieille tour", Titres(f))
        ' The base filter works together with the type filter: without the central base, only the
        ' personal points Chef des pillards and Vieille tour remain.
        f.CheckBox_BddCentrale.Checked = False
        f.ButtonAppliquer.PerformClick()
        Assert.Equal("Chef des pillards,Vieille tour", Titres(f))
        f.CheckBox_BddCentrale.Checked = True
        ' Swapping the two bases leaves only the central points of the allowed types.
        f.CheckBox_BddPerso.Checked = False
        f.ButtonAppliquer.PerformClick()
        Assert.Equal("Balise de la colline,Mission du sergent", Titres(f))
        Ferme(f)
    End Sub

    <Fact>
    Public Sub Chercher_NeMontreEtNeListeQueLesTitresTrouves()
        Dim f As FormMaster = Demarre()
        OuvreMap(f, "PLAINES_NORD")
        f.TabControl_Tool.SelectedTab = f.TabPage_Filtres
        f.CheckBox_Alien.Checked = False
        f.ButtonAppliquer.PerformClick()
        'Chercher ignore le filtre des types
        f.TabControl_Tool.SelectedTab = f.TabPage_Recherche
        f.TextBox_Recherche_Titre.Text = "pillards"
        f.Button_Chercher.PerformClick()
        ' Nid de pillards is an ALIEN point, yet it is found even though that type was unchecked.
        Assert.Equal("Chef des pillards,Nid de pillards", Titres(f))
        ' The grid's placeholder new row is left out of the count.
        Assert.Equal(2, f.DataGridView_Result.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal("ALIEN", f.DataGridView_Result.Rows(0).Cells("Type").Value)
        Assert.Equal("Nid de pillards", f.DataGridView_Result.Rows(0).Cells("Titre").Value)
        f.TextBox_Recherche_Titre.Text = "introuvable"
        f.Button_Chercher.PerformClick()
        Assert.Empty(Points(f))
        f.Button_Initialiser.PerformClick()
        ' Initialiser brings back all six points, including the ALIEN one the filter had hidden.
        Assert.Equal(6, Points(f).Count)
        Ferme(f)
    End Sub

    <Fact>
    Public Sub Enregistrer_EcritMYBDDQueLaMapRelit()
        Dim f As FormMaster = Demarre()
        OuvreMap(f, "PLAINES_NORD")
        Dim StrTitres As String = Titres(f)
        ' Deleting the file first proves that the save creates it, rather than the test reading an
        ' earlier copy.
        IO.File.Delete(IO.Path.Combine(DOSSIER_DATA, "MYBDD.xml"))
        f.EnregistrerToolStripMenuItem.PerformClick()
        ' BOOL_MAJ drops to False once the data is saved.
        Assert.False(f.BOOL_MAJ)
        OuvreMap(f, "PLAINES_NORD")
        Assert.Equal(StrTitres, Titres(f))
        Ferme(f)
    End Sub

End Class
