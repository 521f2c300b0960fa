Option Strict Off
Option Explicit On

Partial Public Class DataSetEtatVELVEVIA
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_Ticket_VELVEVIA_CCCRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrainsSombres() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.GrainsSombresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GrainsSombres' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.GrainsSombresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrainsIndesirables() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.GrainsIndesirablesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GrainsIndesirables' dans la table 'R_Ticket_VELVEVIA_CCC' es"& _ 
                            "t DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.GrainsIndesirablesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrainsSpongieux() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.GrainsSpongieuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GrainsSpongieux' dans la table 'R_Ticket_VELVEVIA_CCC' est "& _ 
                            "DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.GrainsSpongieuxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrainsImmatures() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.GrainsImmaturesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GrainsImmatures' dans la table 'R_Ticket_VELVEVIA_CCC' est D"& _ 
                            "BNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.GrainsImmaturesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrainsScolytes() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.GrainsScolytesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'GrainsScolytes' dans la table 'R_Ticket_VELVEVIA_CCC' est DBN"& _ 
                            "ull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.GrainsScolytesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Brisures() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.BrisuresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Brisures' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.BrisuresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalHorsNormes() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.TotalHorsNormesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TotalHorsNormes' dans la table 'R_Ticket_VELVEVIA_CCC' est D"& _ 
                            "BNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.TotalHorsNormesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MicroBrisures() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.MicroBrisuresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MicroBrisures' dans la table 'R_Ticket_VELVEVIA_CCC' est DBN"& _ 
                            "ull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.MicroBrisuresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Parches() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.ParchesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Parches' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.ParchesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cerises() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.CerisesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Cerises' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.CerisesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DemiCerises() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.DemiCerisesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DemiCerises' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNul"& _ 
                            "l.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.DemiCerisesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Coques() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.CoquesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Coques' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.CoquesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Peaux() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.PeauxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Peaux' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.PeauxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MatieresEtrangeres() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.MatieresEtrangeresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MatieresEtrangeres' dans la table 'R_Ticket_VELVEVIA_CCC' es"& _ 
                            "t DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.MatieresEtrangeresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalDechet() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.TotalDechetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TotalDechet' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.TotalDechetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CafeVert() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.CafeVertColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CafeVert' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.CafeVertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tamis18() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.Tamis18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tamis18' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.Tamis18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tamis16() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.Tamis16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tamis16' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.Tamis16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tamis14() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.Tamis14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tamis14' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.Tamis14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tamis12() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.Tamis12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tamis12' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.Tamis12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tamis10() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.Tamis10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tamis10' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.Tamis10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TamisBase() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.TamisBaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TamisBase' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull"& _ 
                            ".",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.TamisBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property G0() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.G0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'G0' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.G0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property G1() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.G1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'G1' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.G1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property G2() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.G2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'G2' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.G2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property G3() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.G3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'G3' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.G3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property G4() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.G4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'G4' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.G4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HN() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.HNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HN' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.HNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Refaction() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.RefactionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Refaction' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull"& _ 
                            ".",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.RefactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Conformite() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.ConformiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Conformite' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNul"& _ 
                            "l.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.ConformiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Acceptation() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.AcceptationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Acceptation' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.AcceptationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Certifie() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.CertifieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Certifie' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull."& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.CertifieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Id_Exportateur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.Id_ExportateurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Id_Exportateur' dans la table 'R_Ticket_VELVEVIA_CCC' est DB"& _ 
                            "Null.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.Id_ExportateurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Localisation() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.LocalisationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Localisation' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNu"& _ 
                            "ll.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.LocalisationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NomLong() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA_CCC.NomLongColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NomLong' dans la table 'R_Ticket_VELVEVIA_CCC' est DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA_CCC.NomLongColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
