Partial Public Class DataSetEtatDORTEZO
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_Ticket_DORTEZO_CCCDataTable
        Inherits Global.System.Data.TypedTableBase(Of R_Ticket_DORTEZO_CCCRow)
        
        Private columnCodePesee As Global.System.Data.DataColumn
        
        Private columnCodeUsine As Global.System.Data.DataColumn
        
        Private columnBarcode As Global.System.Data.DataColumn
        
        Private columnCampagne As Global.System.Data.DataColumn
        
        Private columnImmatriculation As Global.System.Data.DataColumn
        
        Private columnChauffeur As Global.System.Data.DataColumn
        
        Private columnDateP1 As Global.System.Data.DataColumn
        
        Private columnPoids1 As Global.System.Data.DataColumn
        
        Private columnheureP1 As Global.System.Data.DataColumn
        
        Private columnDateP2 As Global.System.Data.DataColumn
        
        Private columnheureP2 As Global.System.Data.DataColumn
        
        Private columnDateDure1 As Global.System.Data.DataColumn
        
        Private columnDateDure2 As Global.System.Data.DataColumn
        
        Private columnDure As Global.System.Data.DataColumn
        
        Private columnPoids2 As Global.System.Data.DataColumn
        
        Private columnPeseur As Global.System.Data.DataColumn
        
        Private columnPeseur2 As Global.System.Data.DataColumn
        
        Private columnMouvement As Global.System.Data.DataColumn
        
        Private columnProvenance As Global.System.Data.DataColumn
        
        Private columnDestination As Global.System.Data.DataColumn
        
        Private columnFournisseur As Global.System.Data.DataColumn
        
        Private columnClient As Global.System.Data.DataColumn
        
        Private columnProduit As Global.System.Data.DataColumn
        
        Private columnEmballage As Global.System.Data.DataColumn
        
        Private columncnsment As Global.System.Data.DataColumn
        
        Private columnNSD2 As Global.System.Data.DataColumn
        
        Private columnNSC2 As Global.System.Data.DataColumn
        
        Private columnNSR2 As Global.System.Data.DataColumn
        
        Private columnRefac2 As Global.System.Data.DataColumn
        
        Private columnNSA As Global.System.Data.DataColumn
        
        Private columnPN2 As Global.System.Data.DataColumn
        
        Private columnPNA2 As Global.System.Data.DataColumn
        
        Private columnPB2 As Global.System.Data.DataColumn
        
        Private columnP_declare As Global.System.Data.DataColumn
        
        Private columnPNet As Global.System.Data.DataColumn
        
        Private columnPNet_ContA As Global.System.Data.DataColumn
        
        Private columnPNet_ContB As Global.System.Data.DataColumn
        
        Private columnecart As Global.System.Data.DataColumn
        
        Private columnPoidsEmb As Global.System.Data.DataColumn
        
        Private columnPoidsEmbA As Global.System.Data.DataColumn
        
        Private columnPoidsEmbB As Global.System.Data.DataColumn
        
        Private columnTransporteur As Global.System.Data.DataColumn
        
        Private columnRefoulé As Global.System.Data.DataColumn
        
        Private columnRemorque As Global.System.Data.DataColumn
        
        Private columnNbreCont As Global.System.Data.DataColumn
        
        Private columnConteneur As Global.System.Data.DataColumn
        
        Private columnConteneurA As Global.System.Data.DataColumn
        
        Private columnTare_ContA As Global.System.Data.DataColumn
        
        Private columnTare_Sac_ContA As Global.System.Data.DataColumn
        
        Private columnNS_ContA As Global.System.Data.DataColumn
        
        Private columnConteneurB As Global.System.Data.DataColumn
        
        Private columnTare_ContB As Global.System.Data.DataColumn
        
        Private columnTare_Sac_ContB As Global.System.Data.DataColumn
        
        Private columnNS_ContB As Global.System.Data.DataColumn
        
        Private columnTare_Cont As Global.System.Data.DataColumn
        
        Private columnN_Lot As Global.System.Data.DataColumn
        
        Private columnN_Ticket As Global.System.Data.DataColumn
        
        Private columnTarePal As Global.System.Data.DataColumn
        
        Private columnTareCont As Global.System.Data.DataColumn
        
        Private columnimprime As Global.System.Data.DataColumn
        
        Private columnSockage As Global.System.Data.DataColumn
        
        Private columnEmpotage As Global.System.Data.DataColumn
        
        Private columnFumication As Global.System.Data.DataColumn
        
        Private columnReUsinage As Global.System.Data.DataColumn
        
        Private columnPrixduJour As Global.System.Data.DataColumn
        
        Private columnMontantPaye As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnSite As Global.System.Data.DataColumn
        
        Private columnNumeroAnalyse As Global.System.Data.DataColumn
        
        Private columnDateAnalyse As Global.System.Data.DataColumn
        
        Private columnCodeEchantillon As Global.System.Data.DataColumn
        
        Private columnCCQ As Global.System.Data.DataColumn
        
        Private columnHumidite As Global.System.Data.DataColumn
        
        Private columnGrainnage As Global.System.Data.DataColumn
        
        Private columnMat_Etrangeres As Global.System.Data.DataColumn
        
        Private columnBrisures As Global.System.Data.DataColumn
        
        Private columnMoisies As Global.System.Data.DataColumn
        
        Private columnArdoises As Global.System.Data.DataColumn
        
        Private columnMitees As Global.System.Data.DataColumn
        
        Private columnGermees As Global.System.Data.DataColumn
        
        Private columnPlates As Global.System.Data.DataColumn
        
        Private columnDefectueux As Global.System.Data.DataColumn
        
        Private columnViolettes As Global.System.Data.DataColumn
        
        Private columnRefaction As Global.System.Data.DataColumn
        
        Private columnGrade As Global.System.Data.DataColumn
        
        Private columnConformite As Global.System.Data.DataColumn
        
        Private columnAcceptation As Global.System.Data.DataColumn
        
        Private columnDénomitation As Global.System.Data.DataColumn
        
        Private columnBoitePostale As Global.System.Data.DataColumn
        
        Private columnTéléphone As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnLogo As Global.System.Data.DataColumn
        
        Private columnBasdepage As Global.System.Data.DataColumn
        
        Private columncodeproduit As Global.System.Data.DataColumn
        
        Private columnLabel As Global.System.Data.DataColumn
        
        Private columnCodeFournisseur As Global.System.Data.DataColumn
        
        Private columnIdFournisseur As Global.System.Data.DataColumn
        
        Private columnSelection As Global.System.Data.DataColumn
        
        Private columnRaison_Sociale As Global.System.Data.DataColumn
        
        Private columnAdresse As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnDEPARTEMENT As Global.System.Data.DataColumn
        
        Private columnN_CC As Global.System.Data.DataColumn
        
        Private columnVille As Global.System.Data.DataColumn
        
        Private columnAgrement As Global.System.Data.DataColumn
        
        Private columnCode_CCC As Global.System.Data.DataColumn
        
        Private columnCode_Client As Global.System.Data.DataColumn
        
        Private columnnomclient As Global.System.Data.DataColumn
        
        Private columnId_Exportateur As Global.System.Data.DataColumn
        
        Private columnLocalisation As Global.System.Data.DataColumn
        
        Private columnNomLong As Global.System.Data.DataColumn
        
        Private columnCodeExp As Global.System.Data.DataColumn
        
        Private columnPrix_Paye As Global.System.Data.DataColumn
        
        Private columnC_Bic As Global.System.Data.DataColumn
        
        Private columnMontant_Paye As Global.System.Data.DataColumn
        
        Private columnMode_Payement As Global.System.Data.DataColumn
        
        Private columnRef_Payement As Global.System.Data.DataColumn
        
        Private columnBanque As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event R_Ticket_DORTEZO_CCCRowDeleting As R_Ticket_DORTEZO_CCCRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event R_Ticket_DORTEZO_CCCRowDeleted As R_Ticket_DORTEZO_CCCRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddR_Ticket_DORTEZO_CCCRow(ByVal row As R_Ticket_DORTEZO_CCCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddR_Ticket_DORTEZO_CCCRow( _
                    ByVal CodeUsine As String,  _
                    ByVal Barcode As String,  _
                    ByVal Campagne As String,  _
                    ByVal Immatriculation As String,  _
                    ByVal Chauffeur As String,  _
                    ByVal DateP1 As Date,  _
                    ByVal Poids1 As Integer,  _
                    ByVal heureP1 As Date,  _
                    ByVal DateP2 As Date,  _
                    ByVal heureP2 As Date,  _
                    ByVal DateDure1 As Date,  _
                    ByVal DateDure2 As Date,  _
                    ByVal Dure As String,  _
                    ByVal Poids2 As Integer,  _
                    ByVal Peseur As String,  _
                    ByVal Peseur2 As String,  _
                    ByVal Mouvement As String,  _
                    ByVal Provenance As String,  _
                    ByVal Destination As String,  _
                    ByVal Fournisseur As String,  _
                    ByVal Client As Integer,  _
                    ByVal Produit As String,  _
                    ByVal Emballage As String,  _
                    ByVal cnsment As String,  _
                    ByVal NSD2 As Integer,  _
                    ByVal NSC2 As Integer,  _
                    ByVal NSR2 As Integer,  _
                    ByVal Refac2 As Integer,  _
                    ByVal NSA As Integer,  _
                    ByVal PN2 As Integer,  _
                    ByVal PNA2 As Integer,  _
                    ByVal PB2 As Integer,  _
                    ByVal P_declare As Integer,  _
                    ByVal PNet As Integer,  _
                    ByVal PNet_ContA As Integer,  _
                    ByVal PNet_ContB As Integer,  _
                    ByVal ecart As Integer,  _
                    ByVal PoidsEmb As Double,  _
                    ByVal PoidsEmbA As Integer,  _
                    ByVal PoidsEmbB As Integer,  _
                    ByVal Transporteur As String,  _
                    ByVal Refoulé As Boolean,  _
                    ByVal Remorque As String,  _
                    ByVal NbreCont As Integer,  _
                    ByVal Conteneur As Integer,  _
                    ByVal ConteneurA As String,  _
                    ByVal Tare_ContA As Integer,  _
                    ByVal Tare_Sac_ContA As Integer,  _
                    ByVal NS_ContA As Integer,  _
                    ByVal ConteneurB As String,  _
                    ByVal Tare_ContB As Integer,  _
                    ByVal Tare_Sac_ContB As Integer,  _
                    ByVal NS_ContB As Integer,  _
                    ByVal Tare_Cont As String,  _
                    ByVal N_Lot As String,  _
                    ByVal N_Ticket As String,  _
                    ByVal TarePal As Integer,  _
                    ByVal TareCont As Integer,  _
                    ByVal imprime As Boolean,  _
                    ByVal Sockage As Boolean,  _
                    ByVal Empotage As Boolean,  _
                    ByVal Fumication As Boolean,  _
                    ByVal ReUsinage As Boolean,  _
                    ByVal PrixduJour As Integer,  _
                    ByVal MontantPaye As Integer,  _
                    ByVal Type As Integer,  _
                    ByVal Site As String,  _
                    ByVal NumeroAnalyse As String,  _
                    ByVal DateAnalyse As String,  _
                    ByVal CodeEchantillon As String,  _
                    ByVal CCQ As String,  _
                    ByVal Humidite As Double,  _
                    ByVal Grainnage As Double,  _
                    ByVal Mat_Etrangeres As Double,  _
                    ByVal Brisures As Double,  _
                    ByVal Moisies As Double,  _
                    ByVal Ardoises As Double,  _
                    ByVal Mitees As Double,  _
                    ByVal Germees As Double,  _
                    ByVal Plates As Double,  _
                    ByVal Defectueux As Double,  _
                    ByVal Violettes As Double,  _
                    ByVal Refaction As Double,  _
                    ByVal Grade As String,  _
                    ByVal Conformite As String,  _
                    ByVal Acceptation As String,  _
                    ByVal Dénomitation As String,  _
                    ByVal BoitePostale As String,  _
                    ByVal Téléphone As Integer,  _
                    ByVal Fax As Integer,  _
                    ByVal email As String,  _
                    ByVal Logo As String,  _
                    ByVal Basdepage As String,  _
                    ByVal codeproduit As String,  _
                    ByVal Label As String,  _
                    ByVal CodeFournisseur As String,  _
                    ByVal IdFournisseur As String,  _
                    ByVal Selection As Boolean,  _
                    ByVal Raison_Sociale As String,  _
                    ByVal Adresse As String,  _
                    ByVal Tel As String,  _
                    ByVal DEPARTEMENT As String,  _
                    ByVal N_CC As String,  _
                    ByVal Ville As String,  _
                    ByVal Agrement As String,  _
                    ByVal Code_CCC As String,  _
                    ByVal nomclient As String,  _
                    ByVal Id_Exportateur As String,  _
                    ByVal Localisation As String,  _
                    ByVal NomLong As String,  _
                    ByVal CodeExp As String,  _
                    ByVal Prix_Paye As Integer,  _
                    ByVal C_Bic As Double,  _
                    ByVal Montant_Paye As Integer,  _
                    ByVal Mode_Payement As String,  _
                    ByVal Ref_Payement As String,  _
                    ByVal Banque As String) As R_Ticket_DORTEZO_CCCRow
            Dim rowR_Ticket_DORTEZO_CCCRow As R_Ticket_DORTEZO_CCCRow = CType(Me.NewRow,R_Ticket_DORTEZO_CCCRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodeUsine, Barcode, Campagne, Immatriculation, Chauffeur, DateP1, Poids1, heureP1, DateP2, heureP2, DateDure1, DateDure2, Dure, Poids2, Peseur, Peseur2, Mouvement, Provenance, Destination, Fournisseur, Client, Produit, Emballage, cnsment, NSD2, NSC2, NSR2, Refac2, NSA, PN2, PNA2, PB2, P_declare, PNet, PNet_ContA, PNet_ContB, ecart, PoidsEmb, PoidsEmbA, PoidsEmbB, Transporteur, Refoulé, Remorque, NbreCont, Conteneur, ConteneurA, Tare_ContA, Tare_Sac_ContA, NS_ContA, ConteneurB, Tare_ContB, Tare_Sac_ContB, NS_ContB, Tare_Cont, N_Lot, N_Ticket, TarePal, TareCont, imprime, Sockage, Empotage, Fumication, ReUsinage, PrixduJour, MontantPaye, Type, Site, NumeroAnalyse, DateAnalyse, CodeEchantillon, CCQ, Humidite, Grainnage, Mat_Etrangeres, Brisures, Moisies, Ardoises, Mitees, Germees, Plates, Defectueux, Violettes, Refaction, Grade, Conformite, Acceptation, Dénomitation, BoitePostale, Téléphone, Fax, email, Logo, Basdepage, codeproduit, Label, CodeFournisseur, IdFournisseur, Selection, Raison_Sociale, Adresse, Tel, DEPARTEMENT, N_CC, Ville, Agrement, Code_CCC, Nothing, nomclient, Id_Exportateur, Localisation, NomLong, CodeExp, Prix_Paye, C_Bic, Montant_Paye, Mode_Payement, Ref_Payement, Banque}
            rowR_Ticket_DORTEZO_CCCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowR_Ticket_DORTEZO_CCCRow)
            Return rowR_Ticket_DORTEZO_CCCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As R_Ticket_DORTEZO_CCCDataTable = CType(MyBase.Clone,R_Ticket_DORTEZO_CCCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New R_Ticket_DORTEZO_CCCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodePesee = Me.Columns("CodePesee")
            Me.columnCodeUsine = Me.Columns("CodeUsine")
            Me.columnBarcode = Me.Columns("Barcode")
            Me.columnCampagne = Me.Columns("Campagne")
            Me.columnImmatriculation = Me.Columns("Immatriculation")
            Me.columnChauffeur = Me.Columns("Chauffeur")
            Me.columnDateP1 = Me.Columns("DateP1")
            Me.columnPoids1 = Me.Columns("Poids1")
            Me.columnheureP1 = Me.Columns("heureP1")
            Me.columnDateP2 = Me.Columns("DateP2")
            Me.columnheureP2 = Me.Columns("heureP2")
            Me.columnDateDure1 = Me.Columns("DateDure1")
            Me.columnDateDure2 = Me.Columns("DateDure2")
            Me.columnDure = Me.Columns("Dure")
            Me.columnPoids2 = Me.Columns("Poids2")
            Me.columnPeseur = Me.Columns("Peseur")
            Me.columnPeseur2 = Me.Columns("Peseur2")
            Me.columnMouvement = Me.Columns("Mouvement")
            Me.columnProvenance = Me.Columns("Provenance")
            Me.columnDestination = Me.Columns("Destination")
            Me.columnFournisseur = Me.Columns("Fournisseur")
            Me.columnClient = Me.Columns("Client")
            Me.columnProduit = Me.Columns("Produit")
            Me.columnEmballage = Me.Columns("Emballage")
            Me.columncnsment = Me.Columns("cnsment")
            Me.columnNSD2 = Me.Columns("NSD2")
            Me.columnNSC2 = Me.Columns("NSC2")
            Me.columnNSR2 = Me.Columns("NSR2")
            Me.columnRefac2 = Me.Columns("Refac2")
            Me.columnNSA = Me.Columns("NSA")
            Me.columnPN2 = Me.Columns("PN2")
            Me.columnPNA2 = Me.Columns("PNA2")
            Me.columnPB2 = Me.Columns("PB2")
            Me.columnP_declare = Me.Columns("P_declare")
            Me.columnPNet = Me.Columns("PNet")
            Me.columnPNet_ContA = Me.Columns("PNet_ContA")
            Me.columnPNet_ContB = Me.Columns("PNet_ContB")
            Me.columnecart = Me.Columns("ecart")
            Me.columnPoidsEmb = Me.Columns("PoidsEmb")
            Me.columnPoidsEmbA = Me.Columns("PoidsEmbA")
            Me.columnPoidsEmbB = Me.Columns("PoidsEmbB")
            Me.columnTransporteur = Me.Columns("Transporteur")
            Me.columnRefoulé = Me.Columns("Refoulé")
            Me.columnRemorque = Me.Columns("Remorque")
            Me.columnNbreCont = Me.Columns("NbreCont")
            Me.columnConteneur = Me.Columns("Conteneur")
            Me.columnConteneurA = Me.Columns("ConteneurA")
            Me.columnTare_ContA = Me.Columns("Tare_ContA")
            Me.columnTare_Sac_ContA = Me.Columns("Tare_Sac_ContA")
            Me.columnNS_ContA = Me.Columns("NS_ContA")
            Me.columnConteneurB = Me.Columns("ConteneurB")
            Me.columnTare_ContB = Me.Columns("Tare_ContB")
            Me.columnTare_Sac_ContB = Me.Columns("Tare_Sac_ContB")
            Me.columnNS_ContB = Me.Columns("NS_ContB")
            Me.columnTare_Cont = Me.Columns("Tare_Cont")
            Me.columnN_Lot = Me.Columns("N_Lot")
            Me.columnN_Ticket = Me.Columns("N_Ticket")
            Me.columnTarePal = Me.Columns("TarePal")
            Me.columnTareCont = Me.Columns("TareCont")
            Me.columnimprime = Me.Columns("imprime")
            Me.columnSockage = Me.Columns("Sockage")
            Me.columnEmpotage = Me.Columns("Empotage")
            Me.columnFumication = Me.Columns("Fumication")
            Me.columnReUsinage = Me.Columns("ReUsinage")
            Me.columnPrixduJour = Me.Columns("PrixduJour")
            Me.columnMontantPaye = Me.Columns("MontantPaye")
            Me.columnType = Me.Columns("Type")
            Me.columnSite = Me.Columns("Site")
            Me.columnNumeroAnalyse = Me.Columns("NumeroAnalyse")
            Me.columnDateAnalyse = Me.Columns("DateAnalyse")
            Me.columnCodeEchantillon = Me.Columns("CodeEchantillon")
            Me.columnCCQ = Me.Columns("CCQ")
            Me.columnHumidite = Me.Columns("Humidite")
            Me.columnGrainnage = Me.Columns("Grainnage")
            Me.columnMat_Etrangeres = Me.Columns("Mat_Etrangeres")
            Me.columnBrisures = Me.Columns("Brisures")
            Me.columnMoisies = Me.Columns("Moisies")
            Me.columnArdoises = Me.Columns("Ardoises")
            Me.columnMitees = Me.Columns("Mitees")
            Me.columnGermees = Me.Columns("Germees")
            Me.columnPlates = Me.Columns("Plates")
            Me.columnDefectueux = Me.Columns("Defectueux")
            Me.columnViolettes = Me.Columns("Violettes")
            Me.columnRefaction = Me.Columns("Refaction")
            Me.columnGrade = Me.Columns("Grade")
            Me.columnConformite = Me.Columns("Conformite")
            Me.columnAcceptation = Me.Columns("Acceptation")
            Me.columnDénomitation = Me.Columns("Dénomitation")
            Me.columnBoitePostale = Me.Columns("BoitePostale")
            Me.columnTéléphone = Me.Columns("Téléphone")
            Me.columnFax = Me.Columns("Fax")
            Me.columnemail = Me.Columns("email")
            Me.columnLogo = Me.Columns("Logo")
            Me.columnBasdepage = Me.Columns("Basdepage")
            Me.columncodeproduit = Me.Columns("codeproduit")
            Me.columnLabel = Me.Columns("Label")
            Me.columnCodeFournisseur = Me.Columns("CodeFournisseur")
            Me.columnIdFournisseur = Me.Columns("IdFournisseur")
            Me.columnSelection = Me.Columns("Selection")
            Me.columnRaison_Sociale = Me.Columns("Raison Sociale")
            Me.columnAdresse = Me.Columns("Adresse")
            Me.columnTel = Me.Columns("Tel")
            Me.columnDEPARTEMENT = Me.Columns("DEPARTEMENT")
            Me.columnN_CC = Me.Columns("N_CC")
            Me.columnVille = Me.Columns("Ville")
            Me.columnAgrement = Me.Columns("Agrement")
            Me.columnCode_CCC = Me.Columns("Code_CCC")
            Me.columnCode_Client = Me.Columns("Code_Client")
            Me.columnnomclient = Me.Columns("nomclient")
            Me.columnId_Exportateur = Me.Columns("Id_Exportateur")
            Me.columnLocalisation = Me.Columns("Localisation")
            Me.columnNomLong = Me.Columns("NomLong")
            Me.columnCodeExp = Me.Columns("CodeExp")
            Me.columnPrix_Paye = Me.Columns("Prix_Paye")
            Me.columnC_Bic = Me.Columns("C_Bic")
            Me.columnMontant_Paye = Me.Columns("Montant_Paye")
            Me.columnMode_Payement = Me.Columns("Mode_Payement")
            Me.columnRef_Payement = Me.Columns("Ref_Payement")
            Me.columnBanque = Me.Columns("Banque")
        End Sub
        
    End Class
    
End Class
