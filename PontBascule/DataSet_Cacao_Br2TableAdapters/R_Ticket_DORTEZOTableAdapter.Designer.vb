Option Strict Off
Option Explicit On

Namespace DataSet_Cacao_Br2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class R_Ticket_DORTEZOTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "R_Ticket_DORTEZO"
            tableMapping.ColumnMappings.Add("CodePesee", "CodePesee")
            tableMapping.ColumnMappings.Add("CodeUsine", "CodeUsine")
            tableMapping.ColumnMappings.Add("Barcode", "Barcode")
            tableMapping.ColumnMappings.Add("Campagne", "Campagne")
            tableMapping.ColumnMappings.Add("Immatriculation", "Immatriculation")
            tableMapping.ColumnMappings.Add("Chauffeur", "Chauffeur")
            tableMapping.ColumnMappings.Add("DateP1", "DateP1")
            tableMapping.ColumnMappings.Add("Poids1", "Poids1")
            tableMapping.ColumnMappings.Add("heureP1", "heureP1")
            tableMapping.ColumnMappings.Add("DateP2", "DateP2")
            tableMapping.ColumnMappings.Add("heureP2", "heureP2")
            tableMapping.ColumnMappings.Add("DateDure1", "DateDure1")
            tableMapping.ColumnMappings.Add("DateDure2", "DateDure2")
            tableMapping.ColumnMappings.Add("Dure", "Dure")
            tableMapping.ColumnMappings.Add("Poids2", "Poids2")
            tableMapping.ColumnMappings.Add("Peseur", "Peseur")
            tableMapping.ColumnMappings.Add("Peseur2", "Peseur2")
            tableMapping.ColumnMappings.Add("Mouvement", "Mouvement")
            tableMapping.ColumnMappings.Add("Provenance", "Provenance")
            tableMapping.ColumnMappings.Add("Destination", "Destination")
            tableMapping.ColumnMappings.Add("Fournisseur", "Fournisseur")
            tableMapping.ColumnMappings.Add("Client", "Client")
            tableMapping.ColumnMappings.Add("Produit", "Produit")
            tableMapping.ColumnMappings.Add("Emballage", "Emballage")
            tableMapping.ColumnMappings.Add("cnsment", "cnsment")
            tableMapping.ColumnMappings.Add("NSD2", "NSD2")
            tableMapping.ColumnMappings.Add("NSC2", "NSC2")
            tableMapping.ColumnMappings.Add("NSR2", "NSR2")
            tableMapping.ColumnMappings.Add("Refac2", "Refac2")
            tableMapping.ColumnMappings.Add("NSA", "NSA")
            tableMapping.ColumnMappings.Add("PN2", "PN2")
            tableMapping.ColumnMappings.Add("PNA2", "PNA2")
            tableMapping.ColumnMappings.Add("PB2", "PB2")
            tableMapping.ColumnMappings.Add("P_declare", "P_declare")
            tableMapping.ColumnMappings.Add("PNet", "PNet")
            tableMapping.ColumnMappings.Add("PNet_ContA", "PNet_ContA")
            tableMapping.ColumnMappings.Add("PNet_ContB", "PNet_ContB")
            tableMapping.ColumnMappings.Add("ecart", "ecart")
            tableMapping.ColumnMappings.Add("PoidsEmb", "PoidsEmb")
            tableMapping.ColumnMappings.Add("PoidsEmbA", "PoidsEmbA")
            tableMapping.ColumnMappings.Add("PoidsEmbB", "PoidsEmbB")
            tableMapping.ColumnMappings.Add("Transporteur", "Transporteur")
            tableMapping.ColumnMappings.Add("Refoulé", "Refoulé")
            tableMapping.ColumnMappings.Add("Remorque", "Remorque")
            tableMapping.ColumnMappings.Add("NbreCont", "NbreCont")
            tableMapping.ColumnMappings.Add("Conteneur", "Conteneur")
            tableMapping.ColumnMappings.Add("ConteneurA", "ConteneurA")
            tableMapping.ColumnMappings.Add("Tare_ContA", "Tare_ContA")
            tableMapping.ColumnMappings.Add("Tare_Sac_ContA", "Tare_Sac_ContA")
            tableMapping.ColumnMappings.Add("NS_ContA", "NS_ContA")
            tableMapping.ColumnMappings.Add("ConteneurB", "ConteneurB")
            tableMapping.ColumnMappings.Add("Tare_ContB", "Tare_ContB")
            tableMapping.ColumnMappings.Add("Tare_Sac_ContB", "Tare_Sac_ContB")
            tableMapping.ColumnMappings.Add("NS_ContB", "NS_ContB")
            tableMapping.ColumnMappings.Add("Tare_Cont", "Tare_Cont")
            tableMapping.ColumnMappings.Add("N_Lot", "N_Lot")
            tableMapping.ColumnMappings.Add("N_Ticket", "N_Ticket")
            tableMapping.ColumnMappings.Add("TarePal", "TarePal")
            tableMapping.ColumnMappings.Add("TareCont", "TareCont")
            tableMapping.ColumnMappings.Add("imprime", "imprime")
            tableMapping.ColumnMappings.Add("Sockage", "Sockage")
            tableMapping.ColumnMappings.Add("Empotage", "Empotage")
            tableMapping.ColumnMappings.Add("Fumication", "Fumication")
            tableMapping.ColumnMappings.Add("ReUsinage", "ReUsinage")
            tableMapping.ColumnMappings.Add("PrixduJour", "PrixduJour")
            tableMapping.ColumnMappings.Add("MontantPaye", "MontantPaye")
            tableMapping.ColumnMappings.Add("Type", "Type")
            tableMapping.ColumnMappings.Add("Site", "Site")
            tableMapping.ColumnMappings.Add("NumeroAnalyse", "NumeroAnalyse")
            tableMapping.ColumnMappings.Add("DateAnalyse", "DateAnalyse")
            tableMapping.ColumnMappings.Add("CodeEchantillon", "CodeEchantillon")
            tableMapping.ColumnMappings.Add("CCQ", "CCQ")
            tableMapping.ColumnMappings.Add("Humidite", "Humidite")
            tableMapping.ColumnMappings.Add("Grainnage", "Grainnage")
            tableMapping.ColumnMappings.Add("Mat_Etrangeres", "Mat_Etrangeres")
            tableMapping.ColumnMappings.Add("Brisures", "Brisures")
            tableMapping.ColumnMappings.Add("Moisies", "Moisies")
            tableMapping.ColumnMappings.Add("Ardoises", "Ardoises")
            tableMapping.ColumnMappings.Add("Mitees", "Mitees")
            tableMapping.ColumnMappings.Add("Germees", "Germees")
            tableMapping.ColumnMappings.Add("Plates", "Plates")
            tableMapping.ColumnMappings.Add("Defectueux", "Defectueux")
            tableMapping.ColumnMappings.Add("Violettes", "Violettes")
            tableMapping.ColumnMappings.Add("Refaction", "Refaction")
            tableMapping.ColumnMappings.Add("Grade", "Grade")
            tableMapping.ColumnMappings.Add("Conformite", "Conformite")
            tableMapping.ColumnMappings.Add("Acceptation", "Acceptation")
            tableMapping.ColumnMappings.Add("Dénomitation", "Dénomitation")
            tableMapping.ColumnMappings.Add("BoitePostale", "BoitePostale")
            tableMapping.ColumnMappings.Add("Téléphone", "Téléphone")
            tableMapping.ColumnMappings.Add("Fax", "Fax")
            tableMapping.ColumnMappings.Add("email", "email")
            tableMapping.ColumnMappings.Add("Logo", "Logo")
            tableMapping.ColumnMappings.Add("Basdepage", "Basdepage")
            tableMapping.ColumnMappings.Add("codeproduit", "codeproduit")
            tableMapping.ColumnMappings.Add("Label", "Label")
            tableMapping.ColumnMappings.Add("CodeFournisseur", "CodeFournisseur")
            tableMapping.ColumnMappings.Add("IdFournisseur", "IdFournisseur")
            tableMapping.ColumnMappings.Add("Selection", "Selection")
            tableMapping.ColumnMappings.Add("Raison Sociale", "Raison Sociale")
            tableMapping.ColumnMappings.Add("Adresse", "Adresse")
            tableMapping.ColumnMappings.Add("Tel", "Tel")
            tableMapping.ColumnMappings.Add("DEPARTEMENT", "DEPARTEMENT")
            tableMapping.ColumnMappings.Add("N_CC", "N_CC")
            tableMapping.ColumnMappings.Add("Ville", "Ville")
            tableMapping.ColumnMappings.Add("Agrement", "Agrement")
            tableMapping.ColumnMappings.Add("Code_CCC", "Code_CCC")
            tableMapping.ColumnMappings.Add("Code_Client", "Code_Client")
            tableMapping.ColumnMappings.Add("nomclient", "nomclient")
            tableMapping.ColumnMappings.Add("Id_Exportateur", "Id_Exportateur")
            tableMapping.ColumnMappings.Add("Localisation", "Localisation")
            tableMapping.ColumnMappings.Add("NomLong", "NomLong")
            tableMapping.ColumnMappings.Add("CodeExp", "CodeExp")
            tableMapping.ColumnMappings.Add("Ref_Piece", "Ref_Piece")
            tableMapping.ColumnMappings.Add("Observations", "Observations")
            tableMapping.ColumnMappings.Add("NatureProduit", "NatureProduit")
            tableMapping.ColumnMappings.Add("NatureOrigine", "NatureOrigine")
            tableMapping.ColumnMappings.Add("dmv", "dmv")
            tableMapping.ColumnMappings.Add("NumeroLot", "NumeroLot")
            tableMapping.ColumnMappings.Add("Refac1", "Refac1")
            tableMapping.ColumnMappings.Add("Grabots", "Grabots")
            tableMapping.ColumnMappings.Add("Dechets", "Dechets")
            tableMapping.ColumnMappings.Add("NbSacsSains", "NbSacsSains")
            tableMapping.ColumnMappings.Add("NbSacsDechires", "NbSacsDechires")
            tableMapping.ColumnMappings.Add("NbSacsRecond", "NbSacsRecond")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.PontBascule.My.MySettings.Default.Pont_beConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT CodePesee, CodeUsine, Barcode, Campagne, Immatriculation, Chauffeur, DateP1"& _ 
                ", Poids1, heureP1, DateP2, heureP2, DateDure1, DateDure2, Dure, Poids2, Peseur, "& _ 
                "Peseur2, Mouvement, Provenance, Destination, Fournisseur, Client, Produit, Embal"& _ 
                "lage, cnsment, NSD2, NSC2, NSR2, Refac2, NSA, PN2, PNA2, PB2, P_declare, PNet, PN"& _ 
                "et_ContA, PNet_ContB, ecart, PoidsEmb, PoidsEmbA, PoidsEmbB, Transporteur, Refou"& _ 
                "lé, Remorque, NbreCont, Conteneur, ConteneurA, Tare_ContA, Tare_Sac_ContA, NS_Co"& _ 
                "ntA, ConteneurB, Tare_ContB, Tare_Sac_ContB, NS_ContB, Tare_Cont, N_Lot, N_Ticke"& _ 
                "t, TarePal, TareCont, imprime, Sockage, Empotage, Fumication, ReUsinage, PrixduJ"& _ 
                "our, MontantPaye, Type, Site, NumeroAnalyse, DateAnalyse, CodeEchantillon, CCQ, "& _ 
                "Humidite, Grainnage, Mat_Etrangeres, Brisures, Moisies, Ardoises, Mitees, Germees"& _ 
                ", Plates, Defectueux, Violettes, Refaction, Grade, Conformite, Acceptation, Dénom"& _ 
                "itation, BoitePostale, Téléphone, Fax, email, Logo, Basdepage, codeproduit, Labe"& _ 
                "l, CodeFournisseur, IdFournisseur, Selection, [Raison Sociale], Adresse, Tel, DEP"& _ 
                "ARTEMENT, N_CC, Ville, Agrement, Code_CCC, Code_Client, nomclient, Id_Exportateur"& _ 
                ", Localisation, NomLong, CodeExp, Ref_Piece, Observations, NatureProduit, NatureO"& _ 
                "rigine, dmv, NumeroLot, Refac1, Grabots, Dechets,NbSacsSains,NbSacsDechires,NbSac"& _ 
                "sRecond FROM R_Ticket_DORTEZO"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_Cacao_Br2.R_Ticket_DORTEZODataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet_Cacao_Br2.R_Ticket_DORTEZODataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_Cacao_Br2.R_Ticket_DORTEZODataTable = New DataSet_Cacao_Br2.R_Ticket_DORTEZODataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
