Option Strict Off
Option Explicit On

Partial Public Class DataSetEtatVELVEVIA
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_Ticket_VELVEVIA_CCCDataTable
        Inherits Global.System.Data.TypedTableBase(Of R_Ticket_VELVEVIA_CCCRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodePesee = New Global.System.Data.DataColumn("CodePesee", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodePesee)
            Me.columnCodeUsine = New Global.System.Data.DataColumn("CodeUsine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeUsine)
            Me.columnBarcode = New Global.System.Data.DataColumn("Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcode)
            Me.columnCampagne = New Global.System.Data.DataColumn("Campagne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampagne)
            Me.columnImmatriculation = New Global.System.Data.DataColumn("Immatriculation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImmatriculation)
            Me.columnChauffeur = New Global.System.Data.DataColumn("Chauffeur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChauffeur)
            Me.columnDateP1 = New Global.System.Data.DataColumn("DateP1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateP1)
            Me.columnPoids1 = New Global.System.Data.DataColumn("Poids1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoids1)
            Me.columnheureP1 = New Global.System.Data.DataColumn("heureP1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheureP1)
            Me.columnDateP2 = New Global.System.Data.DataColumn("DateP2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateP2)
            Me.columnheureP2 = New Global.System.Data.DataColumn("heureP2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheureP2)
            Me.columnDateDure1 = New Global.System.Data.DataColumn("DateDure1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateDure1)
            Me.columnDateDure2 = New Global.System.Data.DataColumn("DateDure2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateDure2)
            Me.columnDure = New Global.System.Data.DataColumn("Dure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDure)
            Me.columnPoids2 = New Global.System.Data.DataColumn("Poids2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoids2)
            Me.columnPeseur = New Global.System.Data.DataColumn("Peseur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeseur)
            Me.columnPeseur2 = New Global.System.Data.DataColumn("Peseur2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeseur2)
            Me.columnMouvement = New Global.System.Data.DataColumn("Mouvement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMouvement)
            Me.columnProvenance = New Global.System.Data.DataColumn("Provenance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvenance)
            Me.columnDestination = New Global.System.Data.DataColumn("Destination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination)
            Me.columnFournisseur = New Global.System.Data.DataColumn("Fournisseur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFournisseur)
            Me.columnClient = New Global.System.Data.DataColumn("Client", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient)
            Me.columnProduit = New Global.System.Data.DataColumn("Produit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduit)
            Me.columnEmballage = New Global.System.Data.DataColumn("Emballage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmballage)
            Me.columncnsment = New Global.System.Data.DataColumn("cnsment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncnsment)
            Me.columnNSD2 = New Global.System.Data.DataColumn("NSD2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSD2)
            Me.columnNSC2 = New Global.System.Data.DataColumn("NSC2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSC2)
            Me.columnNSR2 = New Global.System.Data.DataColumn("NSR2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSR2)
            Me.columnRefac2 = New Global.System.Data.DataColumn("Refac2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefac2)
            Me.columnNSA = New Global.System.Data.DataColumn("NSA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSA)
            Me.columnPN2 = New Global.System.Data.DataColumn("PN2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPN2)
            Me.columnPNA2 = New Global.System.Data.DataColumn("PNA2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNA2)
            Me.columnPB2 = New Global.System.Data.DataColumn("PB2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPB2)
            Me.columnP_declare = New Global.System.Data.DataColumn("P_declare", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_declare)
            Me.columnPNet = New Global.System.Data.DataColumn("PNet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNet)
            Me.columnPNet_ContA = New Global.System.Data.DataColumn("PNet_ContA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNet_ContA)
            Me.columnPNet_ContB = New Global.System.Data.DataColumn("PNet_ContB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNet_ContB)
            Me.columnecart = New Global.System.Data.DataColumn("ecart", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnecart)
            Me.columnPoidsEmb = New Global.System.Data.DataColumn("PoidsEmb", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoidsEmb)
            Me.columnPoidsEmbA = New Global.System.Data.DataColumn("PoidsEmbA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoidsEmbA)
            Me.columnPoidsEmbB = New Global.System.Data.DataColumn("PoidsEmbB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoidsEmbB)
            Me.columnExportateur = New Global.System.Data.DataColumn("Exportateur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExportateur)
            Me.columnTransporteur = New Global.System.Data.DataColumn("Transporteur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransporteur)
            Me.columnRefoulé = New Global.System.Data.DataColumn("Refoulé", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefoulé)
            Me.columnRemorque = New Global.System.Data.DataColumn("Remorque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemorque)
            Me.columnNbreCont = New Global.System.Data.DataColumn("NbreCont", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNbreCont)
            Me.columnConteneur = New Global.System.Data.DataColumn("Conteneur", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConteneur)
            Me.columnConteneurA = New Global.System.Data.DataColumn("ConteneurA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConteneurA)
            Me.columnTare_ContA = New Global.System.Data.DataColumn("Tare_ContA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTare_ContA)
            Me.columnTare_Sac_ContA = New Global.System.Data.DataColumn("Tare_Sac_ContA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTare_Sac_ContA)
            Me.columnNS_ContA = New Global.System.Data.DataColumn("NS_ContA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNS_ContA)
            Me.columnConteneurB = New Global.System.Data.DataColumn("ConteneurB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConteneurB)
            Me.columnTare_ContB = New Global.System.Data.DataColumn("Tare_ContB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTare_ContB)
            Me.columnTare_Sac_ContB = New Global.System.Data.DataColumn("Tare_Sac_ContB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTare_Sac_ContB)
            Me.columnNS_ContB = New Global.System.Data.DataColumn("NS_ContB", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNS_ContB)
            Me.columnTare_Cont = New Global.System.Data.DataColumn("Tare_Cont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTare_Cont)
            Me.columnN_Lot = New Global.System.Data.DataColumn("N_Lot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Lot)
            Me.columnN_Ticket = New Global.System.Data.DataColumn("N_Ticket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Ticket)
            Me.columnTarePal = New Global.System.Data.DataColumn("TarePal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarePal)
            Me.columnTareCont = New Global.System.Data.DataColumn("TareCont", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTareCont)
            Me.columnimprime = New Global.System.Data.DataColumn("imprime", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimprime)
            Me.columnSockage = New Global.System.Data.DataColumn("Sockage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSockage)
            Me.columnEmpotage = New Global.System.Data.DataColumn("Empotage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpotage)
            Me.columnFumication = New Global.System.Data.DataColumn("Fumication", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFumication)
            Me.columnReUsinage = New Global.System.Data.DataColumn("ReUsinage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReUsinage)
            Me.columnPrixduJour = New Global.System.Data.DataColumn("PrixduJour", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrixduJour)
            Me.columnMontantPaye = New Global.System.Data.DataColumn("MontantPaye", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontantPaye)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnSite = New Global.System.Data.DataColumn("Site", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSite)
            Me.columnDénomitation = New Global.System.Data.DataColumn("Dénomitation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDénomitation)
            Me.columnBoitePostale = New Global.System.Data.DataColumn("BoitePostale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoitePostale)
            Me.columnTéléphone = New Global.System.Data.DataColumn("Téléphone", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTéléphone)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnBasdepage = New Global.System.Data.DataColumn("Basdepage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasdepage)
            Me.columncodeproduit = New Global.System.Data.DataColumn("codeproduit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodeproduit)
            Me.columnLabel = New Global.System.Data.DataColumn("Label", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabel)
            Me.columnCodeFournisseur = New Global.System.Data.DataColumn("CodeFournisseur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeFournisseur)
            Me.columnIdFournisseur = New Global.System.Data.DataColumn("IdFournisseur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdFournisseur)
            Me.columnSelection = New Global.System.Data.DataColumn("Selection", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelection)
            Me.columnRaison_Sociale = New Global.System.Data.DataColumn("Raison Sociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaison_Sociale)
            Me.columnAdresse = New Global.System.Data.DataColumn("Adresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnDEPARTEMENT = New Global.System.Data.DataColumn("DEPARTEMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPARTEMENT)
            Me.columnN_CC = New Global.System.Data.DataColumn("N_CC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_CC)
            Me.columnVille = New Global.System.Data.DataColumn("Ville", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVille)
            Me.columnAgrement = New Global.System.Data.DataColumn("Agrement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgrement)
            Me.columnCode_CCC = New Global.System.Data.DataColumn("Code_CCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode_CCC)
            Me.columnCode_Client = New Global.System.Data.DataColumn("Code_Client", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode_Client)
            Me.columnnomclient = New Global.System.Data.DataColumn("nomclient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomclient)
            Me.columnNumeroAnalyse = New Global.System.Data.DataColumn("NumeroAnalyse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroAnalyse)
            Me.columnDateAnalyse = New Global.System.Data.DataColumn("DateAnalyse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateAnalyse)
            Me.columnCodeEchantillon = New Global.System.Data.DataColumn("CodeEchantillon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeEchantillon)
            Me.columnCCQ = New Global.System.Data.DataColumn("CCQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCQ)
            Me.columnHumidite = New Global.System.Data.DataColumn("Humidite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHumidite)
            Me.columnGrainsNoirs = New Global.System.Data.DataColumn("GrainsNoirs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrainsNoirs)
            Me.columnGrainsDemiSombres = New Global.System.Data.DataColumn("GrainsDemiSombres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrainsDemiSombres)
            Me.columnGrainsSombres = New Global.System.Data.DataColumn("GrainsSombres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrainsSombres)
            Me.columnGrainsIndesirables = New Global.System.Data.DataColumn("GrainsIndesirables", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrainsIndesirables)
            Me.columnGrainsSpongieux = New Global.System.Data.DataColumn("GrainsSpongieux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrainsSpongieux)
            Me.columnGrainsImmatures = New Global.System.Data.DataColumn("GrainsImmatures", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrainsImmatures)
            Me.columnGrainsScolytes = New Global.System.Data.DataColumn("GrainsScolytes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrainsScolytes)
            Me.columnBrisures = New Global.System.Data.DataColumn("Brisures", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrisures)
            Me.columnTotalHorsNormes = New Global.System.Data.DataColumn("TotalHorsNormes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalHorsNormes)
            Me.columnMicroBrisures = New Global.System.Data.DataColumn("MicroBrisures", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMicroBrisures)
            Me.columnParches = New Global.System.Data.DataColumn("Parches", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParches)
            Me.columnCerises = New Global.System.Data.DataColumn("Cerises", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCerises)
            Me.columnDemiCerises = New Global.System.Data.DataColumn("DemiCerises", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDemiCerises)
            Me.columnCoques = New Global.System.Data.DataColumn("Coques", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoques)
            Me.columnPeaux = New Global.System.Data.DataColumn("Peaux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeaux)
            Me.columnMatieresEtrangeres = New Global.System.Data.DataColumn("MatieresEtrangeres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatieresEtrangeres)
            Me.columnTotalDechet = New Global.System.Data.DataColumn("TotalDechet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDechet)
            Me.columnCafeVert = New Global.System.Data.DataColumn("CafeVert", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCafeVert)
            Me.columnTamis18 = New Global.System.Data.DataColumn("Tamis18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamis18)
            Me.columnTamis16 = New Global.System.Data.DataColumn("Tamis16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamis16)
            Me.columnTamis14 = New Global.System.Data.DataColumn("Tamis14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamis14)
            Me.columnTamis12 = New Global.System.Data.DataColumn("Tamis12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamis12)
            Me.columnTamis10 = New Global.System.Data.DataColumn("Tamis10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamis10)
            Me.columnTamisBase = New Global.System.Data.DataColumn("TamisBase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamisBase)
            Me.columnG0 = New Global.System.Data.DataColumn("G0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG0)
            Me.columnG1 = New Global.System.Data.DataColumn("G1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1)
            Me.columnG2 = New Global.System.Data.DataColumn("G2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG2)
            Me.columnG3 = New Global.System.Data.DataColumn("G3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG3)
            Me.columnG4 = New Global.System.Data.DataColumn("G4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG4)
            Me.columnHN = New Global.System.Data.DataColumn("HN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHN)
            Me.columnRefaction = New Global.System.Data.DataColumn("Refaction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefaction)
            Me.columnConformite = New Global.System.Data.DataColumn("Conformite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConformite)
            Me.columnAcceptation = New Global.System.Data.DataColumn("Acceptation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcceptation)
            Me.columnCertifie = New Global.System.Data.DataColumn("Certifie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertifie)
            Me.columnId_Exportateur = New Global.System.Data.DataColumn("Id_Exportateur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Exportateur)
            Me.columnLocalisation = New Global.System.Data.DataColumn("Localisation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalisation)
            Me.columnNomLong = New Global.System.Data.DataColumn("NomLong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomLong)
            Me.columnGrade = New Global.System.Data.DataColumn("Grade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrade)
            Me.columnBanque = New Global.System.Data.DataColumn("Banque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanque)
            Me.columnRef_Payement = New Global.System.Data.DataColumn("Ref_Payement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef_Payement)
            Me.columnMode_Payement = New Global.System.Data.DataColumn("Mode_Payement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMode_Payement)
            Me.columnC_Bic = New Global.System.Data.DataColumn("C_Bic", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Bic)
            Me.columnPrix_Paye = New Global.System.Data.DataColumn("Prix_Paye", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrix_Paye)
            Me.columnCodePesee.AutoIncrement = true
            Me.columnCodePesee.AutoIncrementSeed = -1
            Me.columnCodePesee.AutoIncrementStep = -1
            Me.columnCodeUsine.MaxLength = 50
            Me.columnBarcode.MaxLength = 50
            Me.columnCampagne.MaxLength = 50
            Me.columnImmatriculation.MaxLength = 50
            Me.columnChauffeur.MaxLength = 255
            Me.columnDure.MaxLength = 50
            Me.columnPeseur.MaxLength = 50
            Me.columnPeseur2.MaxLength = 50
            Me.columnMouvement.MaxLength = 50
            Me.columnProvenance.MaxLength = 50
            Me.columnDestination.MaxLength = 50
            Me.columnFournisseur.MaxLength = 50
            Me.columnProduit.MaxLength = 50
            Me.columnEmballage.MaxLength = 255
            Me.columncnsment.MaxLength = 50
            Me.columnExportateur.MaxLength = 50
            Me.columnTransporteur.MaxLength = 50
            Me.columnRemorque.MaxLength = 50
            Me.columnConteneurA.MaxLength = 50
            Me.columnConteneurB.MaxLength = 50
            Me.columnTare_Cont.MaxLength = 50
            Me.columnN_Lot.MaxLength = 50
            Me.columnN_Ticket.MaxLength = 50
            Me.columnSite.MaxLength = 255
            Me.columnDénomitation.MaxLength = 50
            Me.columnBoitePostale.MaxLength = 50
            Me.columnemail.MaxLength = 50
            Me.columnLogo.MaxLength = 255
            Me.columnBasdepage.MaxLength = 225
            Me.columncodeproduit.MaxLength = 50
            Me.columnLabel.MaxLength = 50
            Me.columnCodeFournisseur.MaxLength = 50
            Me.columnIdFournisseur.MaxLength = 50
            Me.columnRaison_Sociale.MaxLength = 50
            Me.columnAdresse.MaxLength = 50
            Me.columnTel.MaxLength = 50
            Me.columnDEPARTEMENT.MaxLength = 255
            Me.columnN_CC.MaxLength = 255
            Me.columnVille.MaxLength = 255
            Me.columnAgrement.MaxLength = 255
            Me.columnCode_CCC.MaxLength = 255
            Me.columnCode_Client.AutoIncrement = true
            Me.columnCode_Client.AutoIncrementSeed = -1
            Me.columnCode_Client.AutoIncrementStep = -1
            Me.columnnomclient.MaxLength = 50
            Me.columnNumeroAnalyse.MaxLength = 255
            Me.columnDateAnalyse.MaxLength = 255
            Me.columnCodeEchantillon.MaxLength = 255
            Me.columnCCQ.MaxLength = 255
            Me.columnHumidite.MaxLength = 255
            Me.columnGrainsNoirs.MaxLength = 255
            Me.columnGrainsDemiSombres.MaxLength = 255
            Me.columnGrainsSombres.MaxLength = 255
            Me.columnGrainsIndesirables.MaxLength = 255
            Me.columnGrainsSpongieux.MaxLength = 255
            Me.columnGrainsImmatures.MaxLength = 255
            Me.columnGrainsScolytes.MaxLength = 255
            Me.columnBrisures.MaxLength = 255
            Me.columnTotalHorsNormes.MaxLength = 255
            Me.columnMicroBrisures.MaxLength = 255
            Me.columnParches.MaxLength = 255
            Me.columnCerises.MaxLength = 255
            Me.columnDemiCerises.MaxLength = 255
            Me.columnCoques.MaxLength = 255
            Me.columnPeaux.MaxLength = 255
            Me.columnMatieresEtrangeres.MaxLength = 255
            Me.columnTotalDechet.MaxLength = 255
            Me.columnCafeVert.MaxLength = 255
            Me.columnTamis18.MaxLength = 255
            Me.columnTamis16.MaxLength = 255
            Me.columnTamis14.MaxLength = 255
            Me.columnTamis12.MaxLength = 255
            Me.columnTamis10.MaxLength = 255
            Me.columnTamisBase.MaxLength = 255
            Me.columnG0.MaxLength = 255
            Me.columnG1.MaxLength = 255
            Me.columnG2.MaxLength = 255
            Me.columnG3.MaxLength = 255
            Me.columnG4.MaxLength = 255
            Me.columnHN.MaxLength = 255
            Me.columnRefaction.MaxLength = 255
            Me.columnConformite.MaxLength = 255
            Me.columnAcceptation.MaxLength = 255
            Me.columnCertifie.MaxLength = 255
            Me.columnId_Exportateur.MaxLength = 50
            Me.columnLocalisation.MaxLength = 255
            Me.columnNomLong.MaxLength = 255
            Me.columnGrade.MaxLength = 255
            Me.columnBanque.MaxLength = 255
            Me.columnRef_Payement.MaxLength = 255
            Me.columnMode_Payement.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewR_Ticket_VELVEVIA_CCCRow() As R_Ticket_VELVEVIA_CCCRow
            Return CType(Me.NewRow,R_Ticket_VELVEVIA_CCCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New R_Ticket_VELVEVIA_CCCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(R_Ticket_VELVEVIA_CCCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.R_Ticket_VELVEVIA_CCCRowChangedEvent) Is Nothing) Then
                RaiseEvent R_Ticket_VELVEVIA_CCCRowChanged(Me, New R_Ticket_VELVEVIA_CCCRowChangeEvent(CType(e.Row,R_Ticket_VELVEVIA_CCCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.R_Ticket_VELVEVIA_CCCRowChangingEvent) Is Nothing) Then
                RaiseEvent R_Ticket_VELVEVIA_CCCRowChanging(Me, New R_Ticket_VELVEVIA_CCCRowChangeEvent(CType(e.Row,R_Ticket_VELVEVIA_CCCRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
