Option Strict Off
Option Explicit On

Partial Public Class DataSet_Recap
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_RecherchesRow
        Inherits Global.System.Data.DataRow
        
        Private tableR_Recherches As R_RecherchesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodePesee() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.CodePeseeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodePesee' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.CodePeseeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodeUsine() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.CodeUsineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodeUsine' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.CodeUsineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Barcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.BarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Barcode' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.BarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campagne() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.CampagneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Campagne' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.CampagneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Immatriculation() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.ImmatriculationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Immatriculation' dans la table 'R_Recherches' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.ImmatriculationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Chauffeur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.ChauffeurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Chauffeur' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.ChauffeurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateP1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.DateP1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateP1' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.DateP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Poids1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.Poids1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Poids1' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.Poids1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property heureP1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.heureP1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'heureP1' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.heureP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateP2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.DateP2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateP2' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.DateP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property heureP2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.heureP2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'heureP2' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.heureP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateDure1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.DateDure1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateDure1' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.DateDure1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateDure2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.DateDure2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateDure2' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.DateDure2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dure() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.DureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Dure' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.DureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Poids2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.Poids2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Poids2' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.Poids2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Peseur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.PeseurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Peseur' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.PeseurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Peseur2() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.Peseur2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Peseur2' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.Peseur2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mouvement() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.MouvementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mouvement' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.MouvementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Provenance() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.ProvenanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Provenance' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.ProvenanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Destination() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.DestinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Destination' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.DestinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fournisseur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.FournisseurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Fournisseur' dans la table 'R_Recherches' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.FournisseurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Client() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.ClientColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Client' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.ClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Produit() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.ProduitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Produit' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.ProduitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Emballage() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.EmballageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Emballage' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.EmballageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property cnsment() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.cnsmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cnsment' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.cnsmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NSD2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.NSD2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSD2' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.NSD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NSC2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.NSC2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSC2' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.NSC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NSR2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.NSR2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSR2' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.NSR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Refac2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.Refac2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Refac2' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.Refac2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NSA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.NSAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSA' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.NSAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PN2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.PN2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PN2' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.PN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PNA2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.PNA2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PNA2' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.PNA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PB2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.PB2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PB2' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.PB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property P_declare() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.P_declareColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'P_declare' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.P_declareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PNet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.PNetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PNet' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.PNetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PNet_ContA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.PNet_ContAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PNet_ContA' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.PNet_ContAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PNet_ContB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.PNet_ContBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PNet_ContB' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.PNet_ContBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ecart() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Recherches.ecartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ecart' dans la table 'R_Recherches' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Recherches.ecartColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
