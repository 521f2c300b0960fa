Partial Public Class Pont_beDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_Ticket_DORTEZORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PoidsEmb() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.PoidsEmbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PoidsEmb' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.PoidsEmbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PoidsEmbA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.PoidsEmbAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PoidsEmbA' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.PoidsEmbAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PoidsEmbB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.PoidsEmbBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PoidsEmbB' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.PoidsEmbBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Transporteur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.TransporteurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Transporteur' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.TransporteurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Refoulé() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.RefouléColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Refoulé' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.RefouléColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Remorque() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.RemorqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Remorque' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.RemorqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NbreCont() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.NbreContColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NbreCont' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.NbreContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Conteneur() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.ConteneurColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Conteneur' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.ConteneurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ConteneurA() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.ConteneurAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ConteneurA' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.ConteneurAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_ContA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.Tare_ContAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_ContA' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.Tare_ContAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_Sac_ContA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.Tare_Sac_ContAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_Sac_ContA' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.Tare_Sac_ContAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NS_ContA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.NS_ContAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NS_ContA' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.NS_ContAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ConteneurB() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.ConteneurBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ConteneurB' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.ConteneurBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_ContB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.Tare_ContBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_ContB' dans la table 'R_Ticket_DORTEZO' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.Tare_ContBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_Sac_ContB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.Tare_Sac_ContBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_Sac_ContB' dans la table 'R_Ticket_DORTEZO' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.Tare_Sac_ContBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NS_ContB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.NS_ContBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NS_ContB' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.NS_ContBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_Cont() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.Tare_ContColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_Cont' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.Tare_ContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property N_Lot() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.N_LotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'N_Lot' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.N_LotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property N_Ticket() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.N_TicketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'N_Ticket' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.N_TicketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TarePal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.TarePalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TarePal' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.TarePalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TareCont() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.TareContColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TareCont' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.TareContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property imprime() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.imprimeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'imprime' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.imprimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sockage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.SockageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Sockage' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.SockageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Empotage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.EmpotageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Empotage' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.EmpotageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fumication() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.FumicationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Fumication' dans la table 'R_Ticket_DORTEZO' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.FumicationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReUsinage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.ReUsinageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ReUsinage' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.ReUsinageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrixduJour() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.PrixduJourColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PrixduJour' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.PrixduJourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontantPaye() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.MontantPayeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MontantPaye' dans la table 'R_Ticket_DORTEZO' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.MontantPayeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Type' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Site() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.SiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Site' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.SiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroAnalyse() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.NumeroAnalyseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NumeroAnalyse' dans la table 'R_Ticket_DORTEZO' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.NumeroAnalyseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateAnalyse() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.DateAnalyseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateAnalyse' dans la table 'R_Ticket_DORTEZO' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.DateAnalyseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodeEchantillon() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.CodeEchantillonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodeEchantillon' dans la table 'R_Ticket_DORTEZO' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.CodeEchantillonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CCQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.CCQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CCQ' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.CCQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Humidite() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.HumiditeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Humidite' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.HumiditeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Grainnage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO.GrainnageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Grainnage' dans la table 'R_Ticket_DORTEZO' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO.GrainnageColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
