Option Strict Off
Option Explicit On

Partial Public Class DataSet_Cafe_Br
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_Ticket_VELVEVIARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Site() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.SiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Site' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.SiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property codeproduit() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.codeproduitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'codeproduit' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.codeproduitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Label() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.LabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Label' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.LabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodeFournisseur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.CodeFournisseurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodeFournisseur' dans la table 'R_Ticket_VELVEVIA' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.CodeFournisseurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IdFournisseur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.IdFournisseurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'IdFournisseur' dans la table 'R_Ticket_VELVEVIA' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.IdFournisseurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Selection() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.SelectionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Selection' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.SelectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Raison_Sociale() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.Raison_SocialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Raison Sociale' dans la table 'R_Ticket_VELVEVIA' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.Raison_SocialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Adresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.AdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Adresse' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.AdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tel' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DEPARTEMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.DEPARTEMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DEPARTEMENT' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.DEPARTEMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property N_CC() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.N_CCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'N_CC' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.N_CCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ville() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.VilleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Ville' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.VilleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Agrement() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.AgrementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Agrement' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.AgrementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Code_CCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.Code_CCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Code_CCC' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.Code_CCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Code_Client() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.Code_ClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Code_Client' dans la table 'R_Ticket_VELVEVIA' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.Code_ClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property nomclient() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.nomclientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'nomclient' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.nomclientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroAnalyse() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.NumeroAnalyseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NumeroAnalyse' dans la table 'R_Ticket_VELVEVIA' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.NumeroAnalyseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateAnalyse() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.DateAnalyseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateAnalyse' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.DateAnalyseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodeEchantillon() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.CodeEchantillonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodeEchantillon' dans la table 'R_Ticket_VELVEVIA' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.CodeEchantillonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CCQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.CCQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CCQ' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.CCQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Humidite() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.HumiditeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Humidite' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.HumiditeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrainsNoirs() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.GrainsNoirsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GrainsNoirs' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.GrainsNoirsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrainsDemiSombres() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.GrainsDemiSombresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GrainsDemiSombres' dans la table 'R_Ticket_VELVEVIA' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.GrainsDemiSombresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrainsSombres() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.GrainsSombresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GrainsSombres' dans la table 'R_Ticket_VELVEVIA' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.GrainsSombresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrainsIndesirables() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.GrainsIndesirablesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GrainsIndesirables' dans la table 'R_Ticket_VELVEVIA' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.GrainsIndesirablesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrainsSpongieux() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.GrainsSpongieuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GrainsSpongieux' dans la table 'R_Ticket_VELVEVIA' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.GrainsSpongieuxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrainsImmatures() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.GrainsImmaturesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GrainsImmatures' dans la table 'R_Ticket_VELVEVIA' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.GrainsImmaturesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrainsScolytes() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.GrainsScolytesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GrainsScolytes' dans la table 'R_Ticket_VELVEVIA' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.GrainsScolytesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Brisures() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.BrisuresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Brisures' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.BrisuresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalHorsNormes() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.TotalHorsNormesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TotalHorsNormes' dans la table 'R_Ticket_VELVEVIA' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.TotalHorsNormesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MicroBrisures() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.MicroBrisuresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MicroBrisures' dans la table 'R_Ticket_VELVEVIA' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.MicroBrisuresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Parches() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.ParchesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Parches' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.ParchesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cerises() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.CerisesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Cerises' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.CerisesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DemiCerises() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.DemiCerisesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DemiCerises' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.DemiCerisesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Coques() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.CoquesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Coques' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.CoquesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Peaux() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.PeauxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Peaux' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.PeauxColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
