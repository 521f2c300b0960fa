Partial Public Class DataSetEtatDORTEZO
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_Ticket_DORTEZO_CCCRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodeEchantillon() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.CodeEchantillonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodeEchantillon' dans la table 'R_Ticket_DORTEZO_CCC' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.CodeEchantillonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CCQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.CCQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CCQ' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.CCQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Humidite() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.HumiditeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Humidite' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.HumiditeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Grainnage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.GrainnageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Grainnage' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.GrainnageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mat_Etrangeres() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.Mat_EtrangeresColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mat_Etrangeres' dans la table 'R_Ticket_DORTEZO_CCC' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.Mat_EtrangeresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Brisures() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.BrisuresColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Brisures' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.BrisuresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Moisies() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.MoisiesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Moisies' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.MoisiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ardoises() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.ArdoisesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Ardoises' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.ArdoisesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mitees() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.MiteesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mitees' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.MiteesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Germees() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.GermeesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Germees' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.GermeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Plates() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.PlatesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Plates' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.PlatesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Defectueux() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.DefectueuxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Defectueux' dans la table 'R_Ticket_DORTEZO_CCC' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.DefectueuxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Violettes() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.ViolettesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Violettes' dans la table 'R_Ticket_DORTEZO_CCC' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.ViolettesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Refaction() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.RefactionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Refaction' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.RefactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Grade() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.GradeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Grade' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.GradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Conformite() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.ConformiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Conformite' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.ConformiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Acceptation() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.AcceptationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Acceptation' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.AcceptationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dénomitation() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.DénomitationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Dénomitation' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.DénomitationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BoitePostale() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.BoitePostaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'BoitePostale' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.BoitePostaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Téléphone() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.TéléphoneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Téléphone' dans la table 'R_Ticket_DORTEZO_CCC' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.TéléphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.FaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Fax' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'email' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Logo() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.LogoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Logo' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Basdepage() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.BasdepageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Basdepage' dans la table 'R_Ticket_DORTEZO_CCC' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.BasdepageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property codeproduit() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.codeproduitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'codeproduit' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.codeproduitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Label() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.LabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Label' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.LabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodeFournisseur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.CodeFournisseurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodeFournisseur' dans la table 'R_Ticket_DORTEZO_CCC' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.CodeFournisseurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IdFournisseur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.IdFournisseurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'IdFournisseur' dans la table 'R_Ticket_DORTEZO_CCC' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.IdFournisseurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Selection() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.SelectionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Selection' dans la table 'R_Ticket_DORTEZO_CCC' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.SelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Raison_Sociale() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.Raison_SocialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Raison Sociale' dans la table 'R_Ticket_DORTEZO_CCC' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.Raison_SocialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Adresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.AdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Adresse' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.AdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tel' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DEPARTEMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.DEPARTEMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DEPARTEMENT' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.DEPARTEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property N_CC() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.N_CCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'N_CC' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.N_CCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ville() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.VilleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Ville' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.VilleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
