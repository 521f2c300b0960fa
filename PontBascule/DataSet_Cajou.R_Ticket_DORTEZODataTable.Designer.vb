Partial Public Class DataSet_Cajou
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_Ticket_DORTEZODataTable
        Inherits Global.System.Data.TypedTableBase(Of R_Ticket_DORTEZORow)
        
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
            Me.columnClient = New Global.System.Data.DataColumn("Client", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnNumeroAnalyse = New Global.System.Data.DataColumn("NumeroAnalyse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroAnalyse)
            Me.columnDateAnalyse = New Global.System.Data.DataColumn("DateAnalyse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateAnalyse)
            Me.columnCodeEchantillon = New Global.System.Data.DataColumn("CodeEchantillon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeEchantillon)
            Me.columnCCQ = New Global.System.Data.DataColumn("CCQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCQ)
            Me.columnHumidite = New Global.System.Data.DataColumn("Humidite", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHumidite)
            Me.columnGrainnage = New Global.System.Data.DataColumn("Grainnage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrainnage)
            Me.columnMat_Etrangeres = New Global.System.Data.DataColumn("Mat_Etrangeres", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMat_Etrangeres)
            Me.columnBrisures = New Global.System.Data.DataColumn("Brisures", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrisures)
            Me.columnMoisies = New Global.System.Data.DataColumn("Moisies", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoisies)
            Me.columnArdoises = New Global.System.Data.DataColumn("Ardoises", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArdoises)
            Me.columnMitees = New Global.System.Data.DataColumn("Mitees", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMitees)
            Me.columnGermees = New Global.System.Data.DataColumn("Germees", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGermees)
            Me.columnPlates = New Global.System.Data.DataColumn("Plates", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlates)
            Me.columnDefectueux = New Global.System.Data.DataColumn("Defectueux", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefectueux)
            Me.columnViolettes = New Global.System.Data.DataColumn("Violettes", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViolettes)
            Me.columnRefaction = New Global.System.Data.DataColumn("Refaction", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefaction)
            Me.columnGrade = New Global.System.Data.DataColumn("Grade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrade)
            Me.columnConformite = New Global.System.Data.DataColumn("Conformite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConformite)
            Me.columnAcceptation = New Global.System.Data.DataColumn("Acceptation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcceptation)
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
            Me.columnCode_Client = New Global.System.Data.DataColumn("Code_Client", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode_Client)
            Me.columnnomclient = New Global.System.Data.DataColumn("nomclient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomclient)
            Me.columnId_Exportateur = New Global.System.Data.DataColumn("Id_Exportateur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Exportateur)
            Me.columnLocalisation = New Global.System.Data.DataColumn("Localisation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalisation)
            Me.columnNomLong = New Global.System.Data.DataColumn("NomLong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomLong)
            Me.columnCodeExp = New Global.System.Data.DataColumn("CodeExp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeExp)
            Me.columnRef_Piece = New Global.System.Data.DataColumn("Ref_Piece", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef_Piece)
            Me.columnObservations = New Global.System.Data.DataColumn("Observations", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservations)
            Me.columnNatureProduit = New Global.System.Data.DataColumn("NatureProduit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureProduit)
            Me.columnNatureOrigine = New Global.System.Data.DataColumn("NatureOrigine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureOrigine)
            Me.columndmv = New Global.System.Data.DataColumn("dmv", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndmv)
            Me.columnNumeroLot = New Global.System.Data.DataColumn("NumeroLot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroLot)
            Me.columnRefac1 = New Global.System.Data.DataColumn("Refac1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefac1)
            Me.columnGrabots = New Global.System.Data.DataColumn("Grabots", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrabots)
            Me.columnDechets = New Global.System.Data.DataColumn("Dechets", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDechets)
            Me.columnNbSacsSains = New Global.System.Data.DataColumn("NbSacsSains", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNbSacsSains)
            Me.columnNbSacsDechires = New Global.System.Data.DataColumn("NbSacsDechires", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNbSacsDechires)
            Me.columnNbSacsRecond = New Global.System.Data.DataColumn("NbSacsRecond", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNbSacsRecond)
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
            Me.columnClient.MaxLength = 255
            Me.columnProduit.MaxLength = 50
            Me.columnEmballage.MaxLength = 255
            Me.columncnsment.MaxLength = 50
            Me.columnTransporteur.MaxLength = 50
            Me.columnRemorque.MaxLength = 50
            Me.columnConteneurA.MaxLength = 50
            Me.columnConteneurB.MaxLength = 50
            Me.columnTare_Cont.MaxLength = 50
            Me.columnN_Lot.MaxLength = 50
            Me.columnN_Ticket.MaxLength = 50
            Me.columnSite.MaxLength = 255
            Me.columnNumeroAnalyse.MaxLength = 255
            Me.columnDateAnalyse.MaxLength = 255
            Me.columnCodeEchantillon.MaxLength = 255
            Me.columnCCQ.MaxLength = 255
            Me.columnGrade.MaxLength = 255
            Me.columnConformite.MaxLength = 255
            Me.columnAcceptation.MaxLength = 255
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
            Me.columnCode_Client.MaxLength = 255
            Me.columnnomclient.MaxLength = 50
            Me.columnId_Exportateur.MaxLength = 50
            Me.columnLocalisation.MaxLength = 255
            Me.columnNomLong.MaxLength = 255
            Me.columnCodeExp.MaxLength = 50
            Me.columnRef_Piece.MaxLength = 255
            Me.columnObservations.MaxLength = 255
            Me.columnNatureProduit.MaxLength = 255
            Me.columnNatureOrigine.MaxLength = 255
            Me.columnNumeroLot.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewR_Ticket_DORTEZORow() As R_Ticket_DORTEZORow
            Return CType(Me.NewRow,R_Ticket_DORTEZORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New R_Ticket_DORTEZORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(R_Ticket_DORTEZORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.R_Ticket_DORTEZORowChangedEvent) Is Nothing) Then
                RaiseEvent R_Ticket_DORTEZORowChanged(Me, New R_Ticket_DORTEZORowChangeEvent(CType(e.Row,R_Ticket_DORTEZORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.R_Ticket_DORTEZORowChangingEvent) Is Nothing) Then
                RaiseEvent R_Ticket_DORTEZORowChanging(Me, New R_Ticket_DORTEZORowChangeEvent(CType(e.Row,R_Ticket_DORTEZORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.R_Ticket_DORTEZORowDeletedEvent) Is Nothing) Then
                RaiseEvent R_Ticket_DORTEZORowDeleted(Me, New R_Ticket_DORTEZORowChangeEvent(CType(e.Row,R_Ticket_DORTEZORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.R_Ticket_DORTEZORowDeletingEvent) Is Nothing) Then
                RaiseEvent R_Ticket_DORTEZORowDeleting(Me, New R_Ticket_DORTEZORowChangeEvent(CType(e.Row,R_Ticket_DORTEZORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveR_Ticket_DORTEZORow(ByVal row As R_Ticket_DORTEZORow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
