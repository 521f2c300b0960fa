Option Strict Off
Option Explicit On

Partial Public Class DataSetEtatDORTEZO
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_Ticket_DORTEZO_CCCRow
        Inherits Global.System.Data.DataRow
        
        Private tableR_Ticket_DORTEZO_CCC As R_Ticket_DORTEZO_CCCDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PNet_ContA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.PNet_ContAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PNet_ContA' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.PNet_ContAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PNet_ContB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.PNet_ContBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PNet_ContB' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.PNet_ContBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ecart() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.ecartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ecart' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.ecartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PoidsEmb() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.PoidsEmbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PoidsEmb' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.PoidsEmbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PoidsEmbA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.PoidsEmbAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PoidsEmbA' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.PoidsEmbAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PoidsEmbB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.PoidsEmbBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PoidsEmbB' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.PoidsEmbBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Transporteur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.TransporteurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Transporteur' dans la table 'R_Ticket_DORTEZO_CCC' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.TransporteurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Refoulé() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.RefouléColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Refoulé' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.RefouléColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Remorque() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.RemorqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Remorque' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.RemorqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NbreCont() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.NbreContColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NbreCont' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.NbreContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Conteneur() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.ConteneurColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Conteneur' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.ConteneurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ConteneurA() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.ConteneurAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ConteneurA' dans la table 'R_Ticket_DORTEZO_CCC' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.ConteneurAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_ContA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.Tare_ContAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_ContA' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.Tare_ContAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_Sac_ContA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.Tare_Sac_ContAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_Sac_ContA' dans la table 'R_Ticket_DORTEZO_CCC' est"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.Tare_Sac_ContAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NS_ContA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.NS_ContAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NS_ContA' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.NS_ContAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ConteneurB() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.ConteneurBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ConteneurB' dans la table 'R_Ticket_DORTEZO_CCC' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.ConteneurBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_ContB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.Tare_ContBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_ContB' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.Tare_ContBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_Sac_ContB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.Tare_Sac_ContBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_Sac_ContB' dans la table 'R_Ticket_DORTEZO_CCC' est"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.Tare_Sac_ContBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NS_ContB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.NS_ContBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NS_ContB' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.NS_ContBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_Cont() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.Tare_ContColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_Cont' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.Tare_ContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property N_Lot() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.N_LotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'N_Lot' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.N_LotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property N_Ticket() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.N_TicketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'N_Ticket' dans la table 'R_Ticket_DORTEZO_CCC' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.N_TicketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TarePal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.TarePalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TarePal' dans la table 'R_Ticket_DORTEZO_CCC' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.TarePalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TareCont() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.TareContColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TareCont' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.TareContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property imprime() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.imprimeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'imprime' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.imprimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sockage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.SockageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Sockage' dans la table 'R_Ticket_DORTEZO_CCC' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.SockageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Empotage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.EmpotageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Empotage' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.EmpotageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fumication() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.FumicationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Fumication' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.FumicationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReUsinage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.ReUsinageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ReUsinage' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.ReUsinageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrixduJour() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.PrixduJourColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PrixduJour' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.PrixduJourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontantPaye() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.MontantPayeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MontantPaye' dans la table 'R_Ticket_DORTEZO_CCC' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.MontantPayeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Type' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Site() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.SiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Site' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.SiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroAnalyse() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.NumeroAnalyseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NumeroAnalyse' dans la table 'R_Ticket_DORTEZO_CCC' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.NumeroAnalyseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateAnalyse() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.DateAnalyseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateAnalyse' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.DateAnalyseColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
