Imports Tr_Explorer

Public Class TestsProposer

    <Fact>
    Public Sub Proposer_EnregistreAvecLeBonCompte_RefuseUnMauvaisMotDePasse()
        'Le service de remplacement, sur un port libre de cette machine
        Dim ecoute As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        ' Port 0 lets the system pick a free port, and the listener is stopped at once so the stub
        ' can bind to it.
        ecoute.Start()
        Dim port As Integer = CType(ecoute.LocalEndpoint, Net.IPEndPoint).Port
        ecoute.Stop()
        Dim StrComptes As String = IO.Path.GetTempFileName()
        Dim StrPropositions As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(StrComptes, "<COMPTES><COMPTE><LOGIN>testeur</LOGIN><PWD>motdepasse</PWD></COMPTE></COMPTES>")
        ' The propositions file is removed so that it holds only the proposals made by this test.
        IO.File.Delete(StrPropositions)
        WsPointUserStub.Service.Ecoute(port, StrComptes, StrPropositions)

        Dim f As FormMaster = Demarre()
        Dim reglages As Global.Tr_Explorer.My.MySettings = Global.Tr_Explorer.My.MySettings.Default
        ' The web service URL setting is redirected to the stub, and the login and password match
        ' the account file.
        reglages("Tr_Explorer_WsPointUser_WsPointUser") = "http://localhost:" & port & "/WebServices/WsPointUser.asmx"
        reglages.User_Login = "testeur"
        reglages.User_Pwd = "motdepasse"
        OuvreMap(f, "PLAINES_NORD")
        Menu(f, "Chef des pillards")
        Dim StrMessage As String = Nothing
        Repond(Sub(boite) StrMessage = TexteMessage(boite))
        f.ProposerToolStripMenuItem.PerformClick()
        ' Proposer sends the selected point along with the stored login and password, and the
        ' message box text confirms that it was accepted.
        Assert.Equal(FormMaster.INSTANCE_LANGUE.Edition_Ok_AjoutWeb, StrMessage)
        Dim propositions As New DataSet
        propositions.ReadXml(StrPropositions)
        Dim proposition As DataRow = propositions.Tables("PROPOSITION").Rows(0)
        ' The values come from Chef des pillards: its titles, comment and 0.0 coordinates, with
        ' the insert flag true and the update flag false.
        Assert.Equal({"1", "", "testeur", "1", "24", "0.0", "0.0", "Chef des pillards", "Raider chief", "Très dangereux", "true", "false", "1"}, _
                     {"NUMERO", "CLE_LOGICIEL", "UTI_LOGIN", "MAP_ID", "TPT_ID", "COORD_X", "COORD_Y", "TITRE_FR", "TITRE_ENG", "COMMENTAIRES_FR", "PTU_INSERT", "PTU_UPDATE", "PTB_ID"}.Select(Function(c) proposition(c).ToString))

        reglages.User_Pwd = "faux"
        Repond(Sub(boite) StrMessage = TexteMessage(boite))
        f.ProposerToolStripMenuItem.PerformClick()
        Assert.Equal(FormMaster.INSTANCE_LANGUE.Edition_Erreur_Identification, StrMessage)
        propositions = New DataSet
        propositions.ReadXml(StrPropositions)
        ' A wrong password is refused, and the file keeps its single row.
        Assert.Single(propositions.Tables("PROPOSITION").Rows)
        ' MySettings.Default is shared, so the credentials are cleared before other tests run.
        reglages.User_Login = ""
        reglages.User_Pwd = ""
        Ferme(f)
    End Sub

End Class
