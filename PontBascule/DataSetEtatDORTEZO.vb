' Gives typed read and write access to one row of a reporting table. The constructor caches the
' owning table, and every property then uses that cached reference to find its column. A getter
' reads the stored Object through the DataRow indexer and converts it to the declared type. If
' that conversion fails, the getter throws a StrongTypingException whose French message names the
' column and the table. A setter writes straight through the same indexer, so DataRow change
' tracking, column events and column-type checks all apply. The constructor must run before any
' property is used, and the properties keep no state of their own beyond the cached table.
Option Strict Off
Option Explicit On

Partial Public Class DataSetEtatDORTEZO
    Inherits Global.System.Data.DataSet
    
    Partial Public Class R_Ticket_DORTEZO_CCCRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder, which user code cannot create.
        ''' Rows of this class therefore come from the owning table's row factory (for example its
        ''' NewRow), never from a direct New in other assemblies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to the table held by the builder. That is what
            ' makes Me.Table non-null for the cast below. Visual Basic requires this call to be
            ' the first statement.
            MyBase.New(rb)
            ' The owning table is cast once here so that every property can reach its column
            ' without casting again. If the builder belongs to a table of another type, this CType
            ' throws InvalidCastException. A row of this class can therefore only live in an
            ' R_Ticket_DORTEZO_CCCDataTable.
            Me.tableR_Ticket_DORTEZO_CCC = CType(Me.Table,R_Ticket_DORTEZO_CCCDataTable)
        End Sub
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor when Just My Code is on.
        ''' A breakpoint inside the getter may not stop, and stepping goes straight back to the
        ''' caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodePesee() As Integer
            Get
                ' Only the read and the conversion sit inside the Try. A failure anywhere else,
                ' such as a Nothing table reference, is not translated into a
                ' StrongTypingException.
                Try 
                    ' The DataColumn indexer reads the Current version of the value. On a row that
                    ' is Deleted, this throws DeletedRowInaccessibleException, which the Catch
                    ' below does not intercept. Because the static type is Object, CType calls the
                    ' Visual Basic runtime conversion rather than a plain unbox.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.CodePeseeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception, so its
                    ' detail stays available. Callers see one exception type for a DBNull cell in
                    ' every column. A caller that expects empty cells can test the base
                    ' DataRow.IsNull with the same column before reading.
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodePesee' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer raises ColumnChanging and ColumnChanged on the
                ' table. If the row was Unchanged, it becomes Modified. The Integer is boxed
                ' before it is stored, and the column then converts it to its own DataType. A
                ' value the column cannot accept raises an ArgumentException from DataRow here,
                ' not a StrongTypingException.
                Me(Me.tableR_Ticket_DORTEZO_CCC.CodePeseeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodeUsine() As String
            Get
                Try 
                    ' Visual Basic conversion of DBNull to String throws InvalidCastException
                    ' rather than returning Nothing or "". An empty cell therefore surfaces as a
                    ' StrongTypingException even for String properties.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.CodeUsineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CodeUsine' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Setting a String does not trim or validate it here. Any MaxLength or AllowDBNull
                ' rule lives on the column and is enforced by DataRow during this assignment.
                Me(Me.tableR_Ticket_DORTEZO_CCC.CodeUsineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Barcode() As String
            Get
                Try 
                    ' A stored empty string is a real value, not DBNull, so it comes back as ""
                    ' without an exception. Only DBNull ends up in the Catch.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.BarcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Barcode' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' If the column has MaxLength set, a longer string makes this assignment throw an
                ' ArgumentException, and the row keeps its previous value.
                Me(Me.tableR_Ticket_DORTEZO_CCC.BarcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Campagne() As String
            Get
                Try 
                    ' Same DBNull rule as the other String getters: the first read of an unfilled
                    ' cell throws, so fill or test the cell before reading it.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.CampagneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Campagne' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' While the row is in the middle of BeginEdit, this change goes to the Proposed
                ' version. The getter above reads Current, so the new text only appears there once
                ' EndEdit runs.
                Me(Me.tableR_Ticket_DORTEZO_CCC.CampagneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Immatriculation() As String
            Get
                Try 
                    ' The message literal is split with & only to keep lines short. The pieces are
                    ' joined at compile time into one string.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.ImmatriculationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Immatriculation' dans la table 'R_Ticket_DORTEZO_CCC' es"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                ' A String value is stored as given. Passing Nothing here leaves the column's
                ' handling of Nothing to DataRow.
                Me(Me.tableR_Ticket_DORTEZO_CCC.ImmatriculationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Chauffeur() As String
            Get
                Try 
                    ' A non-String value in the cell, such as a number, is converted to its text
                    ' form by the Visual Basic runtime. Only DBNull or an object with no
                    ' conversion makes this read fail.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.ChauffeurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Chauffeur' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' The setter does not check the row's state first. On a Deleted row, DataRow
                ' itself refuses the write and throws.
                Me(Me.tableR_Ticket_DORTEZO_CCC.ChauffeurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateP1() As Date
            Get
                Try 
                    ' CType to Date unboxes a stored DateTime directly. If the cell held a String,
                    ' the runtime would parse it with the current culture, so the same text can
                    ' give different dates on differently configured machines.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.DateP1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateP1' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.",  _
                            e)
                End Try
            End Get
            Set
                ' A Date is boxed and stored with its full date and time. Nothing here strips the
                ' time part, even though a separate Date column exists for the hour.
                Me(Me.tableR_Ticket_DORTEZO_CCC.DateP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Poids1() As Integer
            Get
                Try 
                    ' An integral value outside the Int32 range, such as a Long of 3,000,000,000,
                    ' makes the conversion throw OverflowException. That exception is not an
                    ' InvalidCastException, so it escapes the Catch untranslated.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.Poids1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Poids1' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull."& _ 
                            "",  _
                            e)
                End Try
            End Get
            Set
                ' Poids1 is written as a plain Integer with no range check. Zero and negative
                ' numbers are accepted here unless a column constraint rejects them.
                Me(Me.tableR_Ticket_DORTEZO_CCC.Poids1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property heureP1() As Date
            Get
                Try 
                    ' heureP1 is a full Date, just like DateP1. The getter returns whatever date
                    ' part is stored along with the time, so comparisons must account for both
                    ' parts.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.heureP1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'heureP1' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' Writing heureP1 does not touch DateP1, and no code here keeps the two in step.
                ' Each column must be set separately.
                Me(Me.tableR_Ticket_DORTEZO_CCC.heureP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateP2() As Date
            Get
                Try 
                    ' An unset DateP2 throws on read instead of returning Date.MinValue. Read it
                    ' only after it has been filled, or after an IsNull check on the column.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.DateP2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateP2' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.",  _
                            e)
                End Try
            End Get
            Set
                ' Assigning Date.MinValue stores that value as a real date. It is not turned into
                ' DBNull, so the getter later returns it without an exception.
                Me(Me.tableR_Ticket_DORTEZO_CCC.DateP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property heureP2() As Date
            Get
                Try 
                    ' Same conversion path as heureP1. A stored DateTime is unboxed as is, with no
                    ' time-zone adjustment made in this getter.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.heureP2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'heureP2' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' The set follows the same path as every setter in the row: indexer, column
                ' events, then a state change to Modified where the row was Unchanged.
                Me(Me.tableR_Ticket_DORTEZO_CCC.heureP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateDure1() As Date
            Get
                Try 
                    ' DateDure1 and DateDure2 are stored Date columns. Nothing in this row class
                    ' computes them from the other dates or from each other.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.DateDure1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateDure1' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Any difference between DateDure2 and DateDure1 has to be worked out by the
                ' caller, because this class only stores the two values.
                Me(Me.tableR_Ticket_DORTEZO_CCC.DateDure1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateDure2() As Date
            Get
                Try 
                    ' Reading DateDure2 is independent of DateDure1. One can be DBNull while the
                    ' other reads normally, so check each one on its own.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.DateDure2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateDure2' dans la table 'R_Ticket_DORTEZO_CCC' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' The write is not checked against DateDure1. An earlier date than DateDure1 is
                ' accepted as given.
                Me(Me.tableR_Ticket_DORTEZO_CCC.DateDure2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dure() As String
            Get
                Try 
                    ' Dure is typed String, unlike the Date columns around it. Its text is
                    ' returned exactly as stored, and nothing here derives it from DateDure1 or
                    ' DateDure2.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.DureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Dure' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.",  _
                            e)
                End Try
            End Get
            Set
                ' Because Dure is a String, any text can be written here. No format is imposed by
                ' this property.
                Me(Me.tableR_Ticket_DORTEZO_CCC.DureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Poids2() As Integer
            Get
                Try 
                    ' Poids2 follows the same conversion rules as Poids1. A stored Decimal of 2.5
                    ' would be rounded by the Visual Basic runtime to 2, because it rounds half to
                    ' even, and 3.5 would be rounded to 4.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.Poids2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Poids2' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull."& _ 
                            "",  _
                            e)
                End Try
            End Get
            Set
                ' This class does not relate Poids2 to Poids1 or to PNet. Updating one never
                ' updates another.
                Me(Me.tableR_Ticket_DORTEZO_CCC.Poids2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Peseur() As String
            Get
                Try 
                    ' Peseur and Peseur2 are separate String columns with separate DBNull checks.
                    ' Reading one says nothing about whether the other is filled.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.PeseurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Peseur' dans la table 'R_Ticket_DORTEZO_CCC' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' The write goes to this column only. Peseur2 keeps its own value.
                Me(Me.tableR_Ticket_DORTEZO_CCC.PeseurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Peseur2() As String
            Get
                Try 
                    ' Reading Peseur2 throws when it is DBNull, even if Peseur is set.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.Peseur2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Peseur2' dans la table 'R_Ticket_DORTEZO_CCC' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.Peseur2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mouvement() As String
            Get
                Try 
                    ' Mouvement is returned as stored text. This class neither limits its values
                    ' nor maps them to anything.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.MouvementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mouvement' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Any string is accepted here, because no list of allowed values is checked in
                ' this property.
                Me(Me.tableR_Ticket_DORTEZO_CCC.MouvementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Provenance() As String
            Get
                Try 
                    ' Provenance and Destination are independent String columns, and each one
                    ' throws on DBNull.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.ProvenanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Provenance' dans la table 'R_Ticket_DORTEZO_CCC' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' This setter does not compare Provenance with Destination, so equal values are
                ' allowed.
                Me(Me.tableR_Ticket_DORTEZO_CCC.ProvenanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Destination() As String
            Get
                Try 
                    ' Same translation as the other getters: a DBNull cell gives a
                    ' StrongTypingException that wraps the original cast error.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.DestinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Destination' dans la table 'R_Ticket_DORTEZO_CCC' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.DestinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fournisseur() As String
            Get
                Try 
                    ' Reading Fournisseur on an unfilled cell throws. Test the column with IsNull
                    ' when the value is optional.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.FournisseurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Fournisseur' dans la table 'R_Ticket_DORTEZO_CCC' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.FournisseurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Client() As Integer
            Get
                Try 
                    ' Client is typed Integer, while its neighbouring name columns are String. A
                    ' stored numeric text such as "42" would still convert to 42, but text that is
                    ' not a number throws InvalidCastException and ends up in the Catch.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.ClientColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Client' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull."& _ 
                            "",  _
                            e)
                End Try
            End Get
            Set
                ' An Integer goes in. A String key cannot be stored through this property without
                ' the caller converting it first.
                Me(Me.tableR_Ticket_DORTEZO_CCC.ClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Produit() As String
            Get
                Try 
                    ' Produit and Emballage are plain String columns with the same
                    ' DBNull-to-exception rule.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.ProduitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Produit' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.ProduitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Emballage() As String
            Get
                Try 
                    ' A DBNull Emballage throws here. A blank string reads back as "".
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.EmballageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Emballage' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.EmballageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property cnsment() As String
            Get
                Try 
                    ' cnsment is read like every other String column. Its name is used as it
                    ' stands, and the getter attaches no meaning to its content.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.cnsmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cnsment' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' The setter stores the text unchanged, so no length or content rule is applied in
                ' this class.
                Me(Me.tableR_Ticket_DORTEZO_CCC.cnsmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NSD2() As Integer
            Get
                Try 
                    ' NSD2, NSC2 and NSR2 are three independent Integer columns. Each has its own
                    ' DBNull check and its own overflow path.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.NSD2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSD2' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.",  _
                            e)
                End Try
            End Get
            Set
                ' The write is not checked against NSC2 or NSR2, and no totals are kept here.
                Me(Me.tableR_Ticket_DORTEZO_CCC.NSD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NSC2() As Integer
            Get
                Try 
                    ' Same Integer path as NSD2: DBNull is translated, while overflow from a wider
                    ' integer passes through as an OverflowException.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.NSC2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSC2' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.NSC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NSR2() As Integer
            Get
                Try 
                    ' An unset NSR2 cell throws on read. A stored 0 reads back as 0, so zero and
                    ' empty are told apart.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.NSR2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSR2' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.NSR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Refac2() As Integer
            Get
                Try 
                    ' Refac2 converts like the other Integer columns. A Boolean True in the cell
                    ' would become -1 under Visual Basic conversion rules instead of failing.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.Refac2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Refac2' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.Refac2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NSA() As Integer
            Get
                Try 
                    ' NSA has no suffix, unlike NSD2 and its neighbours, but the code treats it in
                    ' exactly the same way.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.NSAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSA' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.NSAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PN2() As Integer
            Get
                Try 
                    ' PN2, PNA2 and PB2 are read separately. This class computes none of them from
                    ' the others.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.PN2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PN2' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.PN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PNA2() As Integer
            Get
                Try 
                    ' Reading PNA2 does not depend on PN2 being set. Each column throws only on
                    ' its own DBNull.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.PNA2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PNA2' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.PNA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PB2() As Integer
            Get
                Try 
                    ' PB2 follows the shared Integer conversion. A Double of 1999.5 in the cell
                    ' would round to 2000, and one of 1998.5 would round to 1998.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.PB2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PB2' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableR_Ticket_DORTEZO_CCC.PB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property P_declare() As Integer
            Get
                Try 
                    ' P_declare is an Integer like the other weight columns, so the same DBNull
                    ' and overflow rules apply.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.P_declareColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'P_declare' dans la table 'R_Ticket_DORTEZO_CCC' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Storing P_declare does not change PNet or any other column, because this class
                ' keeps no derived values.
                Me(Me.tableR_Ticket_DORTEZO_CCC.P_declareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PNet() As Integer
            Get
                Try 
                    ' PNet is returned as stored. No subtraction or sum is done here, so its value
                    ' depends entirely on whatever code filled the row.
                    Return CType(Me(Me.tableR_Ticket_DORTEZO_CCC.PNetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PNet' dans la table 'R_Ticket_DORTEZO_CCC' est DBNull.",  _
                            e)
                End Try
            End Get
            Set
                ' This is the last setter, and it behaves like the others. The write can throw
                ' from DataRow if the row is Deleted or the column rejects the value, and
                ' otherwise it marks an Unchanged row as Modified.
                Me(Me.tableR_Ticket_DORTEZO_CCC.PNetColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
