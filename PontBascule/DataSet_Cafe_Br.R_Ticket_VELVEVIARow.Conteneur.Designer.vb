Option Strict Off
Option Explicit On

Partial Public Class DataSet_Cafe_Br
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_Ticket_VELVEVIARow
        Inherits Global.System.Data.DataRow
        
        Private tableR_Ticket_VELVEVIA As R_Ticket_VELVEVIADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PB2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.PB2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PB2' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.PB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property P_declare() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.P_declareColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'P_declare' dans la table 'R_Ticket_VELVEVIA' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.P_declareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PNet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.PNetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PNet' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.PNetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PNet_ContA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.PNet_ContAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PNet_ContA' dans la table 'R_Ticket_VELVEVIA' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.PNet_ContAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PNet_ContB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.PNet_ContBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PNet_ContB' dans la table 'R_Ticket_VELVEVIA' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.PNet_ContBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ecart() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.ecartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ecart' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.ecartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PoidsEmb() As Double
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.PoidsEmbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PoidsEmb' dans la table 'R_Ticket_VELVEVIA' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.PoidsEmbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PoidsEmbA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.PoidsEmbAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PoidsEmbA' dans la table 'R_Ticket_VELVEVIA' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.PoidsEmbAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PoidsEmbB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.PoidsEmbBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PoidsEmbB' dans la table 'R_Ticket_VELVEVIA' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.PoidsEmbBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Exportateur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.ExportateurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Exportateur' dans la table 'R_Ticket_VELVEVIA' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.ExportateurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Transporteur() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.TransporteurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Transporteur' dans la table 'R_Ticket_VELVEVIA' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.TransporteurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Refoulé() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.RefouléColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Refoulé' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.RefouléColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Remorque() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.RemorqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Remorque' dans la table 'R_Ticket_VELVEVIA' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.RemorqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NbreCont() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.NbreContColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NbreCont' dans la table 'R_Ticket_VELVEVIA' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.NbreContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Conteneur() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.ConteneurColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Conteneur' dans la table 'R_Ticket_VELVEVIA' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.ConteneurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ConteneurA() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.ConteneurAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ConteneurA' dans la table 'R_Ticket_VELVEVIA' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.ConteneurAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_ContA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.Tare_ContAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_ContA' dans la table 'R_Ticket_VELVEVIA' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.Tare_ContAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_Sac_ContA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.Tare_Sac_ContAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_Sac_ContA' dans la table 'R_Ticket_VELVEVIA' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.Tare_Sac_ContAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NS_ContA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.NS_ContAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NS_ContA' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.NS_ContAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ConteneurB() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.ConteneurBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ConteneurB' dans la table 'R_Ticket_VELVEVIA' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.ConteneurBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_ContB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.Tare_ContBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_ContB' dans la table 'R_Ticket_VELVEVIA' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.Tare_ContBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_Sac_ContB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.Tare_Sac_ContBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_Sac_ContB' dans la table 'R_Ticket_VELVEVIA' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.Tare_Sac_ContBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NS_ContB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.NS_ContBColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NS_ContB' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.NS_ContBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tare_Cont() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.Tare_ContColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tare_Cont' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.Tare_ContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property N_Lot() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.N_LotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'N_Lot' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.N_LotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property N_Ticket() As String
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.N_TicketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'N_Ticket' dans la table 'R_Ticket_VELVEVIA' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.N_TicketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TarePal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.TarePalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TarePal' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.TarePalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TareCont() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.TareContColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TareCont' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.TareContColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property imprime() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.imprimeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'imprime' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.imprimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sockage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.SockageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Sockage' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.SockageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Empotage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.EmpotageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Empotage' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.EmpotageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fumication() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.FumicationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Fumication' dans la table 'R_Ticket_VELVEVIA' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.FumicationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReUsinage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.ReUsinageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ReUsinage' dans la table 'R_Ticket_VELVEVIA' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.ReUsinageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PrixduJour() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.PrixduJourColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PrixduJour' dans la table 'R_Ticket_VELVEVIA' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.PrixduJourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontantPaye() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.MontantPayeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MontantPaye' dans la table 'R_Ticket_VELVEVIA' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.MontantPayeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableR_Ticket_VELVEVIA.TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Type' dans la table 'R_Ticket_VELVEVIA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_VELVEVIA.TypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
