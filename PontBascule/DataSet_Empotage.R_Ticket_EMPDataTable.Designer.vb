Partial Public Class DataSet_Empotage
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_Ticket_EMPDataTable
        Inherits Global.System.Data.TypedTableBase(Of R_Ticket_EMPRow)
        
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
            Me.columnPort = New Global.System.Data.DataColumn("Port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPort)
            Me.columnAcconier = New Global.System.Data.DataColumn("Acconier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcconier)
            Me.columnNavire = New Global.System.Data.DataColumn("Navire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNavire)
            Me.columnDestination_Nav = New Global.System.Data.DataColumn("Destination_Nav", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestination_Nav)
            Me.columnNumeroFO = New Global.System.Data.DataColumn("NumeroFO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroFO)
            Me.columnNumeroLivraison = New Global.System.Data.DataColumn("NumeroLivraison", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroLivraison)
            Me.columnNumeroDossier = New Global.System.Data.DataColumn("NumeroDossier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDossier)
            Me.columnNumeroPlombA = New Global.System.Data.DataColumn("NumeroPlombA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroPlombA)
            Me.columnNumeroOt = New Global.System.Data.DataColumn("NumeroOt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroOt)
            Me.columnNumeroBooking = New Global.System.Data.DataColumn("NumeroBooking", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroBooking)
            Me.columnAnneeRecolte = New Global.System.Data.DataColumn("AnneeRecolte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnneeRecolte)
            Me.columnConteneurA_Nav = New Global.System.Data.DataColumn("ConteneurA_Nav", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConteneurA_Nav)
            Me.columnConteneurB_Nav = New Global.System.Data.DataColumn("ConteneurB_Nav", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConteneurB_Nav)
            Me.columnTareContA = New Global.System.Data.DataColumn("TareContA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTareContA)
            Me.columnTareContB = New Global.System.Data.DataColumn("TareContB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTareContB)
            Me.columnNumeroPlombB = New Global.System.Data.DataColumn("NumeroPlombB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroPlombB)
            Me.columnNumeroLot = New Global.System.Data.DataColumn("NumeroLot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroLot)
            Me.columnSacsRecond = New Global.System.Data.DataColumn("SacsRecond", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSacsRecond)
            Me.columnSacsHumide = New Global.System.Data.DataColumn("SacsHumide", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSacsHumide)
            Me.columnTareSacsRecond = New Global.System.Data.DataColumn("TareSacsRecond", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTareSacsRecond)
            Me.columnObservations = New Global.System.Data.DataColumn("Observations", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservations)
            Me.columnRef_Piece = New Global.System.Data.DataColumn("Ref_Piece", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef_Piece)
            Me.columnNatureProduit = New Global.System.Data.DataColumn("NatureProduit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureProduit)
            Me.columnNatureOrigine = New Global.System.Data.DataColumn("NatureOrigine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatureOrigine)
            Me.columnTransitaire = New Global.System.Data.DataColumn("Transitaire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransitaire)
            Me.columnCieMaritime = New Global.System.Data.DataColumn("CieMaritime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCieMaritime)
            Me.columnLibelleCieMaritime = New Global.System.Data.DataColumn("LibelleCieMaritime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibelleCieMaritime)
            Me.columnNomAgent = New Global.System.Data.DataColumn("NomAgent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomAgent)
            Me.columntra_habillage = New Global.System.Data.DataColumn("tra_habillage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntra_habillage)
            Me.columnAutresTare = New Global.System.Data.DataColumn("AutresTare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutresTare)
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
            Me.columnPort.MaxLength = 255
            Me.columnAcconier.MaxLength = 255
            Me.columnNavire.MaxLength = 255
            Me.columnDestination_Nav.MaxLength = 255
            Me.columnNumeroFO.MaxLength = 255
            Me.columnNumeroLivraison.MaxLength = 255
            Me.columnNumeroDossier.MaxLength = 255
            Me.columnNumeroPlombA.MaxLength = 255
            Me.columnNumeroOt.MaxLength = 255
            Me.columnNumeroBooking.MaxLength = 255
            Me.columnAnneeRecolte.MaxLength = 255
            Me.columnConteneurA_Nav.MaxLength = 255
            Me.columnConteneurB_Nav.MaxLength = 255
            Me.columnTareContA.MaxLength = 255
            Me.columnTareContB.MaxLength = 255
            Me.columnNumeroPlombB.MaxLength = 255
            Me.columnNumeroLot.MaxLength = 255
            Me.columnObservations.MaxLength = 255
            Me.columnRef_Piece.MaxLength = 255
            Me.columnNatureProduit.MaxLength = 255
            Me.columnNatureOrigine.MaxLength = 255
            Me.columnTransitaire.MaxLength = 255
            Me.columnCieMaritime.MaxLength = 255
            Me.columnLibelleCieMaritime.MaxLength = 255
            Me.columnNomAgent.MaxLength = 255
            Me.columntra_habillage.MaxLength = 255
            Me.columnAutresTare.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewR_Ticket_EMPRow() As R_Ticket_EMPRow
            Return CType(Me.NewRow,R_Ticket_EMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New R_Ticket_EMPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(R_Ticket_EMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent R_Ticket_EMPRowChanged(Me, New R_Ticket_EMPRowChangeEvent(CType(e.Row,R_Ticket_EMPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent R_Ticket_EMPRowChanging(Me, New R_Ticket_EMPRowChangeEvent(CType(e.Row,R_Ticket_EMPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent R_Ticket_EMPRowDeleted(Me, New R_Ticket_EMPRowChangeEvent(CType(e.Row,R_Ticket_EMPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent R_Ticket_EMPRowDeleting(Me, New R_Ticket_EMPRowChangeEvent(CType(e.Row,R_Ticket_EMPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveR_Ticket_EMPRow(ByVal row As R_Ticket_EMPRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
