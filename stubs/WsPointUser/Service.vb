' STAND-IN for the WsPointUser web service (the real one, on another host, cannot be had here).
' It listens on localhost only and answers the SOAP 1.1 call AjoutPoint as the client of
' src/WsPointUser/Reference.vb sends it: it checks the login and password against an account
' file, checks the map, the type and the coordinates, and records each accepted proposal in an
' XML file. Answer: the proposal's number (1, 2, ...), -1 for a wrong login or password, 0 for a
' refused point.
' Usage: WsPointUserStub <port> <accounts.xml> <proposals.xml>

Public Module Service

    Private Const NS As String = "http://www.points-service.example/WebServices/"
    Private ReadOnly CHAMPS() As String = {"CLE_LOGICIEL", "UTI_LOGIN", "UTI_PWD", "MAP_ID", "TPT_ID", "COORD_X", "COORD_Y", "TITRE_FR", "TITRE_ENG", "COMMENTAIRES_FR", "COMMENTAIRES_ENG", "PTU_INSERT", "PTU_UPDATE", "PTU_DELETE", "PTU_DATE", "PTB_ID"}

    Public Sub Main(ByVal args() As String)
        Ecoute(CInt(args(0)), args(1), args(2)).Join()
    End Sub

    'Ecoute http://localhost:port/ sur un fil de fond ; rend ce fil
    Public Function Ecoute(ByVal port As Integer, ByVal StrComptes As String, ByVal StrPropositions As String) As Threading.Thread
        Dim serveur As New HttpListener
        serveur.Prefixes.Add("http://localhost:" & port & "/")
        serveur.Start()
        Dim fil As New Threading.Thread(Sub()
                                            While True
                                                Repond(serveur.GetContext(), StrComptes, StrPropositions)
                                            End While
                                        End Sub)
        fil.IsBackground = True
        fil.Start()
        Return fil
    End Function

    Private Sub Repond(ByVal contexte As HttpListenerContext, ByVal StrComptes As String, ByVal StrPropositions As String)
        Dim StrReponse As String
        Try
            Dim requete As New XmlDocument
            requete.Load(contexte.Request.InputStream)
            Dim gestionnaire As New XmlNamespaceManager(requete.NameTable)
            gestionnaire.AddNamespace("ws", NS)
            Dim appel As XmlNode = requete.SelectSingleNode("//ws:AjoutPoint", gestionnaire)
            Dim valeurs As New Dictionary(Of String, String)
            For Each StrChamp As String In CHAMPS
                Dim noeud As XmlNode = appel.SelectSingleNode("ws:" & StrChamp, gestionnaire)
                valeurs(StrChamp) = If(noeud Is Nothing, "", noeud.InnerText)
            Next
            StrReponse = "<AjoutPointResponse xmlns=""" & NS & """><AjoutPointResult xsi:type=""xsd:int"">" & AjoutPoint(valeurs, StrComptes, StrPropositions) & "</AjoutPointResult></AjoutPointResponse>"
        Catch ex As Exception
            contexte.Response.StatusCode = 500
            StrReponse = "<soap:Fault><faultcode>soap:Server</faultcode><faultstring>" & Security.SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>"
        End Try
        Dim octets() As Byte = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><soap:Body>" & StrReponse & "</soap:Body></soap:Envelope>")
        contexte.Response.ContentType = "text/xml; charset=utf-8"
        contexte.Response.OutputStream.Write(octets, 0, octets.Length)
        contexte.Response.Close()
    End Sub

    'Vérifie et enregistre une proposition ; rend son numéro, -1 (compte) ou 0 (point refusé)
    Public Function AjoutPoint(ByVal valeurs As Dictionary(Of String, String), ByVal StrComptes As String, ByVal StrPropositions As String) As Integer
        Dim comptes As New DataSet
        comptes.ReadXml(StrComptes)
        If Not comptes.Tables("COMPTE").Rows.Cast(Of DataRow).Any(Function(r) r("LOGIN").ToString = valeurs("UTI_LOGIN") AndAlso r("PWD").ToString = valeurs("UTI_PWD")) Then Return -1
        Dim DblCoord As Double
        If Val(valeurs("MAP_ID")) <= 0 OrElse Val(valeurs("TPT_ID")) <= 0 OrElse _
            Not Double.TryParse(valeurs("COORD_X"), NumberStyles.Float, CultureInfo.InvariantCulture, DblCoord) OrElse _
            Not Double.TryParse(valeurs("COORD_Y"), NumberStyles.Float, CultureInfo.InvariantCulture, DblCoord) Then Return 0

        SyncLock CHAMPS
            Dim propositions As New DataSet("PROPOSITIONS")
            If File.Exists(StrPropositions) Then propositions.ReadXml(StrPropositions)
            If Not propositions.Tables.Contains("PROPOSITION") Then
                propositions.Tables.Add("PROPOSITION").Columns.Add("NUMERO")
                For Each StrChamp As String In CHAMPS
                    propositions.Tables("PROPOSITION").Columns.Add(StrChamp)
                Next
            End If
            Dim table As DataTable = propositions.Tables("PROPOSITION")
            Dim ligne As DataRow = table.NewRow
            ligne("NUMERO") = table.Rows.Count + 1
            For Each StrChamp As String In CHAMPS
                ligne(StrChamp) = valeurs(StrChamp)
            Next
            table.Rows.Add(ligne)
            propositions.WriteXml(StrPropositions)
            Return table.Rows.Count
        End SyncLock
    End Function

End Module
