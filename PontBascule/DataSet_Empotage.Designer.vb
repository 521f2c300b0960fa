Option Strict Off
Option Explicit On

Partial Public Class DataSet_Empotage
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_Ticket_EMPDataTable
        Inherits Global.System.Data.TypedTableBase(Of R_Ticket_EMPRow)
        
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
        
        Private columnPort As Global.System.Data.DataColumn
        
        Private columnAcconier As Global.System.Data.DataColumn
        
        Private columnNavire As Global.System.Data.DataColumn
        
        Private columnDestination_Nav As Global.System.Data.DataColumn
        
        Private columnNumeroFO As Global.System.Data.DataColumn
        
        Private columnNumeroLivraison As Global.System.Data.DataColumn
        
        Private columnNumeroDossier As Global.System.Data.DataColumn
        
        Private columnNumeroPlombA As Global.System.Data.DataColumn
        
        Private columnNumeroOt As Global.System.Data.DataColumn
        
        Private columnNumeroBooking As Global.System.Data.DataColumn
        
        Private columnAnneeRecolte As Global.System.Data.DataColumn
        
        Private columnConteneurA_Nav As Global.System.Data.DataColumn
        
        Private columnConteneurB_Nav As Global.System.Data.DataColumn
        
        Private columnTareContA As Global.System.Data.DataColumn
        
        Private columnTareContB As Global.System.Data.DataColumn
        
        Private columnNumeroPlombB As Global.System.Data.DataColumn
        
        Private columnNumeroLot As Global.System.Data.DataColumn
        
        Private columnSacsRecond As Global.System.Data.DataColumn
        
        Private columnSacsHumide As Global.System.Data.DataColumn
        
        Private columnTareSacsRecond As Global.System.Data.DataColumn
        
        Private columnObservations As Global.System.Data.DataColumn
        
        Private columnRef_Piece As Global.System.Data.DataColumn
        
        Private columnNatureProduit As Global.System.Data.DataColumn
        
        Private columnNatureOrigine As Global.System.Data.DataColumn
        
        Private columnTransitaire As Global.System.Data.DataColumn
        
        Private columnCieMaritime As Global.System.Data.DataColumn
        
        Private columnLibelleCieMaritime As Global.System.Data.DataColumn
        
        Private columnNomAgent As Global.System.Data.DataColumn
        
        Private columntra_habillage As Global.System.Data.DataColumn
        
        Private columnAutresTare As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event R_Ticket_EMPRowDeleting As R_Ticket_EMPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event R_Ticket_EMPRowDeleted As R_Ticket_EMPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddR_Ticket_EMPRow(ByVal row As R_Ticket_EMPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddR_Ticket_EMPRow( _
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
                    ByVal Client As String,  _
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
                    ByVal Code_Client As String,  _
                    ByVal nomclient As String,  _
                    ByVal Id_Exportateur As String,  _
                    ByVal Localisation As String,  _
                    ByVal NomLong As String,  _
                    ByVal CodeExp As String,  _
                    ByVal Port As String,  _
                    ByVal Acconier As String,  _
                    ByVal Navire As String,  _
                    ByVal Destination_Nav As String,  _
                    ByVal NumeroFO As String,  _
                    ByVal NumeroLivraison As String,  _
                    ByVal NumeroDossier As String,  _
                    ByVal NumeroPlombA As String,  _
                    ByVal NumeroOt As String,  _
                    ByVal NumeroBooking As String,  _
                    ByVal AnneeRecolte As String,  _
                    ByVal ConteneurA_Nav As String,  _
                    ByVal ConteneurB_Nav As String,  _
                    ByVal TareContA As String,  _
                    ByVal TareContB As String,  _
                    ByVal NumeroPlombB As String,  _
                    ByVal NumeroLot As String,  _
                    ByVal SacsRecond As Integer,  _
                    ByVal SacsHumide As Integer,  _
                    ByVal TareSacsRecond As Double,  _
                    ByVal Observations As String,  _
                    ByVal Ref_Piece As String,  _
                    ByVal NatureProduit As String,  _
                    ByVal NatureOrigine As String,  _
                    ByVal Transitaire As String,  _
                    ByVal CieMaritime As String,  _
                    ByVal LibelleCieMaritime As String,  _
                    ByVal NomAgent As String,  _
                    ByVal tra_habillage As String,  _
                    ByVal AutresTare As String) As R_Ticket_EMPRow
            Dim rowR_Ticket_EMPRow As R_Ticket_EMPRow = CType(Me.NewRow,R_Ticket_EMPRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodeUsine, Barcode, Campagne, Immatriculation, Chauffeur, DateP1, Poids1, heureP1, DateP2, heureP2, DateDure1, DateDure2, Dure, Poids2, Peseur, Peseur2, Mouvement, Provenance, Destination, Fournisseur, Client, Produit, Emballage, cnsment, NSD2, NSC2, NSR2, Refac2, NSA, PN2, PNA2, PB2, P_declare, PNet, PNet_ContA, PNet_ContB, ecart, PoidsEmb, PoidsEmbA, PoidsEmbB, Transporteur, Refoulé, Remorque, NbreCont, Conteneur, ConteneurA, Tare_ContA, Tare_Sac_ContA, NS_ContA, ConteneurB, Tare_ContB, Tare_Sac_ContB, NS_ContB, Tare_Cont, N_Lot, N_Ticket, TarePal, TareCont, imprime, Sockage, Empotage, Fumication, ReUsinage, PrixduJour, MontantPaye, Type, Site, Dénomitation, BoitePostale, Téléphone, Fax, email, Logo, Basdepage, codeproduit, Label, CodeFournisseur, IdFournisseur, Selection, Raison_Sociale, Adresse, Tel, DEPARTEMENT, N_CC, Ville, Agrement, Code_CCC, Code_Client, nomclient, Id_Exportateur, Localisation, NomLong, CodeExp, Port, Acconier, Navire, Destination_Nav, NumeroFO, NumeroLivraison, NumeroDossier, NumeroPlombA, NumeroOt, NumeroBooking, AnneeRecolte, ConteneurA_Nav, ConteneurB_Nav, TareContA, TareContB, NumeroPlombB, NumeroLot, SacsRecond, SacsHumide, TareSacsRecond, Observations, Ref_Piece, NatureProduit, NatureOrigine, Transitaire, CieMaritime, LibelleCieMaritime, NomAgent, tra_habillage, AutresTare}
            rowR_Ticket_EMPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowR_Ticket_EMPRow)
            Return rowR_Ticket_EMPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As R_Ticket_EMPDataTable = CType(MyBase.Clone,R_Ticket_EMPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New R_Ticket_EMPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodePesee = MyBase.Columns("CodePesee")
            Me.columnCodeUsine = MyBase.Columns("CodeUsine")
            Me.columnBarcode = MyBase.Columns("Barcode")
            Me.columnCampagne = MyBase.Columns("Campagne")
            Me.columnImmatriculation = MyBase.Columns("Immatriculation")
            Me.columnChauffeur = MyBase.Columns("Chauffeur")
            Me.columnDateP1 = MyBase.Columns("DateP1")
            Me.columnPoids1 = MyBase.Columns("Poids1")
            Me.columnheureP1 = MyBase.Columns("heureP1")
            Me.columnDateP2 = MyBase.Columns("DateP2")
            Me.columnheureP2 = MyBase.Columns("heureP2")
            Me.columnDateDure1 = MyBase.Columns("DateDure1")
            Me.columnDateDure2 = MyBase.Columns("DateDure2")
            Me.columnDure = MyBase.Columns("Dure")
            Me.columnPoids2 = MyBase.Columns("Poids2")
            Me.columnPeseur = MyBase.Columns("Peseur")
            Me.columnPeseur2 = MyBase.Columns("Peseur2")
            Me.columnMouvement = MyBase.Columns("Mouvement")
            Me.columnProvenance = MyBase.Columns("Provenance")
            Me.columnDestination = MyBase.Columns("Destination")
            Me.columnFournisseur = MyBase.Columns("Fournisseur")
            Me.columnClient = MyBase.Columns("Client")
            Me.columnProduit = MyBase.Columns("Produit")
            Me.columnEmballage = MyBase.Columns("Emballage")
            Me.columncnsment = MyBase.Columns("cnsment")
            Me.columnNSD2 = MyBase.Columns("NSD2")
            Me.columnNSC2 = MyBase.Columns("NSC2")
            Me.columnNSR2 = MyBase.Columns("NSR2")
            Me.columnRefac2 = MyBase.Columns("Refac2")
            Me.columnNSA = MyBase.Columns("NSA")
            Me.columnPN2 = MyBase.Columns("PN2")
            Me.columnPNA2 = MyBase.Columns("PNA2")
            Me.columnPB2 = MyBase.Columns("PB2")
            Me.columnP_declare = MyBase.Columns("P_declare")
            Me.columnPNet = MyBase.Columns("PNet")
            Me.columnPNet_ContA = MyBase.Columns("PNet_ContA")
            Me.columnPNet_ContB = MyBase.Columns("PNet_ContB")
            Me.columnecart = MyBase.Columns("ecart")
            Me.columnPoidsEmb = MyBase.Columns("PoidsEmb")
            Me.columnPoidsEmbA = MyBase.Columns("PoidsEmbA")
            Me.columnPoidsEmbB = MyBase.Columns("PoidsEmbB")
            Me.columnTransporteur = MyBase.Columns("Transporteur")
            Me.columnRefoulé = MyBase.Columns("Refoulé")
            Me.columnRemorque = MyBase.Columns("Remorque")
            Me.columnNbreCont = MyBase.Columns("NbreCont")
            Me.columnConteneur = MyBase.Columns("Conteneur")
            Me.columnConteneurA = MyBase.Columns("ConteneurA")
            Me.columnTare_ContA = MyBase.Columns("Tare_ContA")
            Me.columnTare_Sac_ContA = MyBase.Columns("Tare_Sac_ContA")
            Me.columnNS_ContA = MyBase.Columns("NS_ContA")
            Me.columnConteneurB = MyBase.Columns("ConteneurB")
            Me.columnTare_ContB = MyBase.Columns("Tare_ContB")
            Me.columnTare_Sac_ContB = MyBase.Columns("Tare_Sac_ContB")
            Me.columnNS_ContB = MyBase.Columns("NS_ContB")
            Me.columnTare_Cont = MyBase.Columns("Tare_Cont")
            Me.columnN_Lot = MyBase.Columns("N_Lot")
            Me.columnN_Ticket = MyBase.Columns("N_Ticket")
            Me.columnTarePal = MyBase.Columns("TarePal")
            Me.columnTareCont = MyBase.Columns("TareCont")
            Me.columnimprime = MyBase.Columns("imprime")
            Me.columnSockage = MyBase.Columns("Sockage")
            Me.columnEmpotage = MyBase.Columns("Empotage")
            Me.columnFumication = MyBase.Columns("Fumication")
            Me.columnReUsinage = MyBase.Columns("ReUsinage")
            Me.columnPrixduJour = MyBase.Columns("PrixduJour")
            Me.columnMontantPaye = MyBase.Columns("MontantPaye")
            Me.columnType = MyBase.Columns("Type")
            Me.columnSite = MyBase.Columns("Site")
            Me.columnDénomitation = MyBase.Columns("Dénomitation")
            Me.columnBoitePostale = MyBase.Columns("BoitePostale")
            Me.columnTéléphone = MyBase.Columns("Téléphone")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnemail = MyBase.Columns("email")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnBasdepage = MyBase.Columns("Basdepage")
            Me.columncodeproduit = MyBase.Columns("codeproduit")
            Me.columnLabel = MyBase.Columns("Label")
            Me.columnCodeFournisseur = MyBase.Columns("CodeFournisseur")
            Me.columnIdFournisseur = MyBase.Columns("IdFournisseur")
            Me.columnSelection = MyBase.Columns("Selection")
            Me.columnRaison_Sociale = MyBase.Columns("Raison Sociale")
            Me.columnAdresse = MyBase.Columns("Adresse")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnDEPARTEMENT = MyBase.Columns("DEPARTEMENT")
            Me.columnN_CC = MyBase.Columns("N_CC")
            Me.columnVille = MyBase.Columns("Ville")
            Me.columnAgrement = MyBase.Columns("Agrement")
            Me.columnCode_CCC = MyBase.Columns("Code_CCC")
            Me.columnCode_Client = MyBase.Columns("Code_Client")
            Me.columnnomclient = MyBase.Columns("nomclient")
            Me.columnId_Exportateur = MyBase.Columns("Id_Exportateur")
            Me.columnLocalisation = MyBase.Columns("Localisation")
            Me.columnNomLong = MyBase.Columns("NomLong")
            Me.columnCodeExp = MyBase.Columns("CodeExp")
            Me.columnPort = MyBase.Columns("Port")
            Me.columnAcconier = MyBase.Columns("Acconier")
            Me.columnNavire = MyBase.Columns("Navire")
            Me.columnDestination_Nav = MyBase.Columns("Destination_Nav")
            Me.columnNumeroFO = MyBase.Columns("NumeroFO")
            Me.columnNumeroLivraison = MyBase.Columns("NumeroLivraison")
            Me.columnNumeroDossier = MyBase.Columns("NumeroDossier")
            Me.columnNumeroPlombA = MyBase.Columns("NumeroPlombA")
            Me.columnNumeroOt = MyBase.Columns("NumeroOt")
            Me.columnNumeroBooking = MyBase.Columns("NumeroBooking")
            Me.columnAnneeRecolte = MyBase.Columns("AnneeRecolte")
            Me.columnConteneurA_Nav = MyBase.Columns("ConteneurA_Nav")
            Me.columnConteneurB_Nav = MyBase.Columns("ConteneurB_Nav")
            Me.columnTareContA = MyBase.Columns("TareContA")
            Me.columnTareContB = MyBase.Columns("TareContB")
            Me.columnNumeroPlombB = MyBase.Columns("NumeroPlombB")
            Me.columnNumeroLot = MyBase.Columns("NumeroLot")
            Me.columnSacsRecond = MyBase.Columns("SacsRecond")
            Me.columnSacsHumide = MyBase.Columns("SacsHumide")
            Me.columnTareSacsRecond = MyBase.Columns("TareSacsRecond")
            Me.columnObservations = MyBase.Columns("Observations")
            Me.columnRef_Piece = MyBase.Columns("Ref_Piece")
            Me.columnNatureProduit = MyBase.Columns("NatureProduit")
            Me.columnNatureOrigine = MyBase.Columns("NatureOrigine")
            Me.columnTransitaire = MyBase.Columns("Transitaire")
            Me.columnCieMaritime = MyBase.Columns("CieMaritime")
            Me.columnLibelleCieMaritime = MyBase.Columns("LibelleCieMaritime")
            Me.columnNomAgent = MyBase.Columns("NomAgent")
            Me.columntra_habillage = MyBase.Columns("tra_habillage")
            Me.columnAutresTare = MyBase.Columns("AutresTare")
        End Sub
        
    End Class
    
End Class
