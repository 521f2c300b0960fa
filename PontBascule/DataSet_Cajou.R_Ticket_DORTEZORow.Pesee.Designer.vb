Option Strict Off
Option Explicit On

Partial Public Class DataSet_Cajou
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_Ticket_DORTEZODataTable
        Inherits Global.System.Data.TypedTableBase(Of R_Ticket_DORTEZORow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_Cajou = New DataSet_Cajou()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "R_Ticket_DORTEZODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class R_Ticket_DORTEZORow
        Inherits Global.System.Data.DataRow
        
        Private tableR_Ticket_DORTEZO As R_Ticket_DORTEZODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableR_Ticket_DORTEZO = CType(Me.Table,R_Ticket_DORTEZODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodePesee() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.CodePeseeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodePesee' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.CodePeseeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodeUsine() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.CodeUsineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodeUsine' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.CodeUsineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Barcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.BarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Barcode' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.BarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campagne() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.CampagneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Campagne' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.CampagneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Immatriculation() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.ImmatriculationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Immatriculation' dans la table 'R_Ticket_DORTEZO' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.ImmatriculationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Chauffeur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.ChauffeurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Chauffeur' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.ChauffeurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateP1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.DateP1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateP1' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.DateP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Poids1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.Poids1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Poids1' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.Poids1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property heureP1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.heureP1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'heureP1' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.heureP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateP2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.DateP2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateP2' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.DateP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property heureP2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.heureP2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'heureP2' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.heureP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateDure1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.DateDure1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateDure1' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.DateDure1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateDure2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.DateDure2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateDure2' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.DateDure2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dure() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.DureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Dure' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.DureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Poids2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.Poids2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Poids2' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.Poids2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Peseur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.PeseurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Peseur' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.PeseurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Peseur2() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.Peseur2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Peseur2' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.Peseur2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mouvement() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.MouvementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mouvement' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.MouvementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Provenance() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.ProvenanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Provenance' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.ProvenanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Destination() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.DestinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Destination' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.DestinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fournisseur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.FournisseurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Fournisseur' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.FournisseurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Client() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.ClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Client' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.ClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Produit() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.ProduitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Produit' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.ProduitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Emballage() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.EmballageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Emballage' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.EmballageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property cnsment() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.cnsmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cnsment' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.cnsmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NSD2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.NSD2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSD2' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.NSD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NSC2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.NSC2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSC2' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.NSC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NSR2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.NSR2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSR2' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.NSR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Refac2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.Refac2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Refac2' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.Refac2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NSA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.NSAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSA' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.NSAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PN2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.PN2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PN2' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.PN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PNA2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.PNA2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PNA2' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.PNA2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
