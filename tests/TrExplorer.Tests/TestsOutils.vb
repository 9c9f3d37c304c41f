Imports Tr_Explorer

Public Class TestsOutils

    <Fact>
    Public Sub ZoomAvantPuisArriere_RevientALaTailleEtGardeLesCoordonnees()
        Dim f As FormMaster = Demarre()
        OuvreMap(f, "PLAINES_NORD")
        f.Pt_Zoom_In.PerformClick()
        ' A zoom-in click scales the picture by 1.25, from 800 × 600 to 1000 × 750.
        Appelle(f.PictureBox_Map, "OnMouseClick", Clic(400, 300))
        Assert.Equal(New Size(1000, 750), f.PictureBox_Map.Size)
        'La balise (1000 ; -200) reste sous ses coordonnées
        Dim balise As Point = Centre(f, "Balise de la colline")
        Assert.Equal("1000.0;-200.0", f.CoordonneesTr(balise.X, balise.Y))
        Assert.Equal("1500.0;-400.0", f.CoordonneesTr(1000, 750))
        f.Pt_Zoom_Out.PerformClick()
        ' Zooming out from the enlarged size returns exactly to 800 × 600.
        Appelle(f.PictureBox_Map, "OnMouseClick", Clic(500, 375))
        Assert.Equal(New Size(800, 600), f.PictureBox_Map.Size)
        Assert.Equal("1500.0;-400.0", f.CoordonneesTr(800, 600))
        Ferme(f)
    End Sub

    <Fact>
    Public Sub OutilPoint_ValiderAjouteUnPointPersonnel_AnnulerRien()
        Dim f As FormMaster = Demarre()
        OuvreMap(f, "PLAINES_NORD")
        Dim perso As DataTable = f.DATASET_MYBDD.Tables("PLAINES_NORD")
        ' With the ALIEN tool active, a map click opens FormEdition, which Repond answers.
        f.Pt_Alien.PerformClick()
        Repond(Sub(fenetre)
                   CType(fenetre, FormEdition).TextBox_TitreFr.Text = "Embuscade"
                   CType(fenetre, FormEdition).Button_Valider.PerformClick()
               End Sub)
        Appelle(f.PictureBox_Map, "OnMouseClick", Clic(300, 150))
        Dim nouveau As DataRow = perso.Rows(perso.Rows.Count - 1)
        ' The click at (300, 150) becomes 250;500; the first columns hold ID 3 (after the two
        ' personal rows), VERROU false, the type, the coordinates and the title.
        Assert.Equal({"3", "false", "ALIEN", "250.0", "500.0", "Embuscade"}, nouveau.ItemArray.Take(6).Select(Function(v) v.ToString))
        Assert.Equal(Global.Tr_Explorer.My.MySettings.Default.User_Login, nouveau("LOGIN_INSERT"))
        Assert.Contains(nouveau, Points(f))
        Assert.True(f.BOOL_MAJ)
        Repond(Sub(fenetre) CType(fenetre, FormEdition).Button_Annuler.PerformClick())
        Appelle(f.PictureBox_Map, "OnMouseClick", Clic(100, 100))
        ' Cancelling adds no row; the seven points are the six loaded ones plus Embuscade.
        Assert.Equal(3, perso.Rows.Count)
        Assert.Equal(7, Points(f).Count)
        Ferme(f)
    End Sub

    <Fact>
    Public Sub DeplacerEtMolette_FontDefilerLaCarte()
        Dim f As FormMaster = Demarre()
        OuvreMap(f, "PLAINES_NORD")
        f.Pt_DragAndDrop.PerformClick()
        Appelle(f.PictureBox_Map, "OnMouseDown", Clic(300, 300))
        ' Dragging the mouse 40 pixels left scrolls the panel 40 pixels right, and
        ' AutoScrollPosition reports this as a negative value.
        Appelle(f.PictureBox_Map, "OnMouseMove", Clic(260, 300))
        Assert.Equal(40, -f.Panel_Map.AutoScrollPosition.X)
        f.Pt_Zoom_In.PerformClick()
        Appelle(f.PictureBox_Map, "OnMouseClick", Clic(0, 0))
        ' Zooming in first gives the panel room to scroll vertically; the scroll is then reset to
        ' the origin.
        f.Panel_Map.AutoScrollPosition = New Point(0, 0)
        'Un cran de molette vers soi descend (de 40 pixels, en plus du défilement du panneau)
        Appelle(f.Panel_Map, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 10, 10, -120))
        Assert.InRange(-f.Panel_Map.AutoScrollPosition.Y, 40, 750)
        Ferme(f)
    End Sub

End Class
