Partial Public Class DataSetEtatVELVEVIA
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_Ticket_VELVEVIA_CCCRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fumication() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.FumicationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Fumication' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.FumicationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReUsinage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.ReUsinageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ReUsinage' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.ReUsinageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrixduJour() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.PrixduJourColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PrixduJour' dans la table 'R_Ticket_VELVEVIA_CCC' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.PrixduJourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontantPaye() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.MontantPayeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MontantPaye' dans la table 'R_Ticket_VELVEVIA_CCC' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.MontantPayeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Type' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Site() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.SiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Site' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.SiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dénomitation() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.DénomitationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Dénomitation' dans la table 'R_Ticket_VELVEVIA_CCC' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.DénomitationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BoitePostale() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.BoitePostaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'BoitePostale' dans la table 'R_Ticket_VELVEVIA_CCC' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.BoitePostaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Téléphone() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.TéléphoneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Téléphone' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.TéléphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.FaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Fax' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'email' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Logo() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.LogoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Logo' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Basdepage() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.BasdepageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Basdepage' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.BasdepageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property codeproduit() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.codeproduitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'codeproduit' dans la table 'R_Ticket_VELVEVIA_CCC' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.codeproduitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Label() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.LabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Label' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.LabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodeFournisseur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.CodeFournisseurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodeFournisseur' dans la table 'R_Ticket_VELVEVIA_CCC' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.CodeFournisseurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IdFournisseur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.IdFournisseurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'IdFournisseur' dans la table 'R_Ticket_VELVEVIA_CCC' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.IdFournisseurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Selection() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.SelectionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Selection' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.SelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Raison_Sociale() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.Raison_SocialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Raison Sociale' dans la table 'R_Ticket_VELVEVIA_CCC' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.Raison_SocialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Adresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.AdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Adresse' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.AdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tel' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DEPARTEMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.DEPARTEMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DEPARTEMENT' dans la table 'R_Ticket_VELVEVIA_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.DEPARTEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property N_CC() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.N_CCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'N_CC' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.N_CCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ville() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.VilleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Ville' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.VilleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Agrement() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.AgrementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Agrement' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.AgrementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Code_CCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.Code_CCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Code_CCC' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.Code_CCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Code_Client() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.Code_ClientColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Code_Client' dans la table 'R_Ticket_VELVEVIA_CCC' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.Code_ClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nomclient() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.nomclientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'nomclient' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.nomclientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroAnalyse() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.NumeroAnalyseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NumeroAnalyse' dans la table 'R_Ticket_VELVEVIA_CCC' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.NumeroAnalyseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateAnalyse() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.DateAnalyseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateAnalyse' dans la table 'R_Ticket_VELVEVIA_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.DateAnalyseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodeEchantillon() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.CodeEchantillonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodeEchantillon' dans la table 'R_Ticket_VELVEVIA_CCC' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.CodeEchantillonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CCQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.CCQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CCQ' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.CCQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Humidite() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.HumiditeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Humidite' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.HumiditeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrainsNoirs() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.GrainsNoirsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GrainsNoirs' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.GrainsNoirsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrainsDemiSombres() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.GrainsDemiSombresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GrainsDemiSombres' dans la table 'R_Ticket_VELVEVIA_CCC' e"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.GrainsDemiSombresColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
