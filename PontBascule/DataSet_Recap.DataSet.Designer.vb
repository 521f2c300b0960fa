Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet_Recap"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet_Recap
    Inherits Global.System.Data.DataSet
    
    Private tableR_Recherches As R_RecherchesDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property R_Recherches() As R_RecherchesDataTable
        Get
            Return Me.tableR_Recherches
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet_Recap = CType(MyBase.Clone,DataSet_Recap)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableR_Recherches = CType(MyBase.Tables("R_Recherches"),R_RecherchesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableR_Recherches) Is Nothing) Then
                Me.tableR_Recherches.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet_Recap"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet_Recap.xsd"
        Me.EnforceConstraints = true
        Me.tableR_Recherches = New R_RecherchesDataTable()
        MyBase.Tables.Add(Me.tableR_Recherches)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeR_Recherches() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub R_RecherchesRowChangeEventHandler(ByVal sender As Object, ByVal e As R_RecherchesRowChangeEvent)
    
    Partial Public Class R_RecherchesDataTable
        Inherits Global.System.Data.TypedTableBase(Of R_RecherchesRow)
        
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
        
        Private columnExportateur As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "R_Recherches"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodePeseeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodePesee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodeUsineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodeUsine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CampagneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampagne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImmatriculationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImmatriculation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ChauffeurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChauffeur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Poids1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoids1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property heureP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnheureP1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property heureP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnheureP2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateDure1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateDure1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateDure2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateDure2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Poids2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoids2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PeseurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeseur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Peseur2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeseur2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MouvementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMouvement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ProvenanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvenance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DestinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FournisseurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFournisseur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ProduitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmballageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmballage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnsmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnsment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NSD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NSC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NSR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Refac2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefac2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PN2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPN2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PNA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPB2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property P_declareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_declare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PNetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PNet_ContAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNet_ContA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PNet_ContBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNet_ContB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ecartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnecart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PoidsEmbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoidsEmb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PoidsEmbAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoidsEmbA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PoidsEmbBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoidsEmbB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExportateurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExportateur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TransporteurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransporteur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RefouléColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefoulé
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RemorqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemorque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NbreContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNbreCont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ConteneurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConteneur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ConteneurAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConteneurA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Tare_ContAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTare_ContA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Tare_Sac_ContAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTare_Sac_ContA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NS_ContAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNS_ContA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ConteneurBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConteneurB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Tare_ContBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTare_ContB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Tare_Sac_ContBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTare_Sac_ContB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NS_ContBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNS_ContB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Tare_ContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTare_Cont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property N_LotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Lot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property N_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Ticket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TarePalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarePal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TareContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTareCont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property imprimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimprime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SockageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSockage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EmpotageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpotage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FumicationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFumication
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReUsinageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReUsinage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrixduJourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrixduJour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontantPayeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontantPaye
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DénomitationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDénomitation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BoitePostaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoitePostale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TéléphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTéléphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As R_RecherchesRow
            Get
                Return CType(Me.Rows(index),R_RecherchesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event R_RecherchesRowChanging As R_RecherchesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event R_RecherchesRowChanged As R_RecherchesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event R_RecherchesRowDeleting As R_RecherchesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event R_RecherchesRowDeleted As R_RecherchesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As R_RecherchesDataTable = CType(MyBase.Clone,R_RecherchesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New R_RecherchesDataTable()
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
            Me.columnExportateur = MyBase.Columns("Exportateur")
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
        End Sub
        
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
            Me.columnCodePesee.AutoIncrement = true
            Me.columnCodePesee.AutoIncrementSeed = -1
            Me.columnCodePesee.AutoIncrementStep = -1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewR_RecherchesRow() As R_RecherchesRow
            Return CType(Me.NewRow,R_RecherchesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New R_RecherchesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(R_RecherchesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.R_RecherchesRowChangedEvent) Is Nothing) Then
                RaiseEvent R_RecherchesRowChanged(Me, New R_RecherchesRowChangeEvent(CType(e.Row,R_RecherchesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.R_RecherchesRowChangingEvent) Is Nothing) Then
                RaiseEvent R_RecherchesRowChanging(Me, New R_RecherchesRowChangeEvent(CType(e.Row,R_RecherchesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.R_RecherchesRowDeletedEvent) Is Nothing) Then
                RaiseEvent R_RecherchesRowDeleted(Me, New R_RecherchesRowChangeEvent(CType(e.Row,R_RecherchesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.R_RecherchesRowDeletingEvent) Is Nothing) Then
                RaiseEvent R_RecherchesRowDeleting(Me, New R_RecherchesRowChangeEvent(CType(e.Row,R_RecherchesRow), e.Action))
            End If
        End Sub
        
    End Class
    
    Partial Public Class R_RecherchesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableR_Recherches = CType(Me.Table,R_RecherchesDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class R_RecherchesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As R_RecherchesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As R_RecherchesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As R_RecherchesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
