' Gives typed, per-column access to rows of three tables in a DataSet. The first row class has a
' null test and a null setter for each of its columns. The second has a string property, a null
' test and a null setter for each column. The third has a constructor and one string property.
' Each row reaches its column objects through a field that holds its owning typed table, and the
' shown constructors fill that field from Me.Table before any accessor can run. Getters read
' through the DataRow indexer and turn a failed cast of DBNull into StrongTypingException, so
' callers should ask the matching IsXNull function first. Setters and SetXNull write back through
' the same indexer.
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class satinalma_teklifi2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reports whether this row's SATTEKHARSTKKOD value is DBNull. It passes the column object
        ''' from the typed table field, not a column name, so a renamed or removed column property
        ''' stops the build instead of failing at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARSTKKODNull() As Boolean
            ' DataRow.IsNull gives True only for DBNull. For example, it gives True after
            ' SetSATTEKHARSTKKODNull, and False once any string has been stored in the column.
            Return Me.IsNull(Me.tablesatinalma_teklifi2.SATTEKHARSTKKODColumn)
        End Function
        
        ''' <summary>
        ''' Marks SATTEKHARSTKKOD as having no value by storing Convert.DBNull through the DataRow
        ''' indexer. The column's constraints, such as AllowDBNull, and the table's change events
        ''' apply just as they do for any other assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARSTKKODNull()
            ' Convert.DBNull is the same object as DBNull.Value, which is the value
            ' IsSATTEKHARSTKKODNull tests for.
            Me(Me.tablesatinalma_teklifi2.SATTEKHARSTKKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for SATTEKHARSTKCINS. It works the same way as the SATTEKHARSTKKOD test above,
        ''' but reads its own column object, so each column's null state is independent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARSTKCINSNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi2.SATTEKHARSTKCINSColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in SATTEKHARSTKCINS and leaves every other column of the row untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARSTKCINSNull()
            Me(Me.tablesatinalma_teklifi2.SATTEKHARSTKCINSColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for SATTEKHARMIKTAR. It goes by the stored value, so a column that holds any
        ''' value at all gives False here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARMIKTARNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi2.SATTEKHARMIKTARColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKHARMIKTAR to DBNull. After this call IsSATTEKHARMIKTARNull gives True until
        ''' a value is written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARMIKTARNull()
            Me(Me.tablesatinalma_teklifi2.SATTEKHARMIKTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for SATTEKCARFIYAT, using the column object cached on the typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKCARFIYATNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi2.SATTEKCARFIYATColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in SATTEKCARFIYAT through the indexer. If the column disallows nulls, the
        ''' assignment raises the same exception that a direct indexer write would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKCARFIYATNull()
            Me(Me.tablesatinalma_teklifi2.SATTEKCARFIYATColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for SATTEKCARTERMINTAR.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKCARTERMINTARNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi2.SATTEKCARTERMINTARColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKCARTERMINTAR to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKCARTERMINTARNull()
            Me(Me.tablesatinalma_teklifi2.SATTEKCARTERMINTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for SATTEKCARACIKLAMA.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKCARACIKLAMANull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi2.SATTEKCARACIKLAMAColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKCARACIKLAMA to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKCARACIKLAMANull()
            Me(Me.tablesatinalma_teklifi2.SATTEKCARACIKLAMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CARKOD. Like the others in this class, it depends on the
        ''' tablesatinalma_teklifi2 field having been set to the owning table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARKODNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi2.CARKODColumn)
        End Function
        
        ''' <summary>
        ''' Clears CARKOD to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARKODNull()
            Me(Me.tablesatinalma_teklifi2.CARKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for CARUNVAN.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARUNVANNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi2.CARUNVANColumn)
        End Function
        
        ''' <summary>
        ''' Clears CARUNVAN to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARUNVANNull()
            Me(Me.tablesatinalma_teklifi2.CARUNVANColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for SATTEKHARTUTAR.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARTUTARNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi2.SATTEKHARTUTARColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKHARTUTAR to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARTUTARNull()
            Me(Me.tablesatinalma_teklifi2.SATTEKHARTUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for SIRANO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIRANONull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi2.SIRANOColumn)
        End Function
        
        ''' <summary>
        ''' Clears SIRANO to DBNull, which is the last of this class's null setters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIRANONull()
            Me(Me.tablesatinalma_teklifi2.SIRANOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SATTEKHARKARSILASTIRRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table as its typed class. The constructor caches it once, so every
        ''' property and null helper can reach a column object without casting Me.Table on each
        ''' call.
        ''' </summary>
        Private tableSATTEKHARKARSILASTIR As SATTEKHARKARSILASTIRDataTable
        
        ''' <summary>
        ''' Callers do not build rows directly. The table passes in the DataRowBuilder when it
        ''' creates a row, and because the constructor is Friend, only code in this assembly can
        ''' call it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor has to run first, because it ties the row to the builder's
            ' table. Only after that does Me.Table return that table for the cast below.
            MyBase.New(rb)
            ' CType raises InvalidCastException if the row's table is not a
            ' SATTEKHARKARSILASTIRDataTable, so this row class only works inside that table type.
            Me.tableSATTEKHARKARSILASTIR = CType(Me.Table,SATTEKHARKARSILASTIRDataTable)
        End Sub
        
        ''' <summary>
        ''' String view of SATTEKHARSIRANO. For example, when the stored value is DBNull,
        ''' IsSATTEKHARSIRANONull gives True and reading this property throws StrongTypingException.
        ''' After the property is set to "7", the check gives False and the getter returns "7".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARSIRANO() As String
            Get
                Try 
                    ' Visual Basic cannot convert a DBNull object to String and raises
                    ' InvalidCastException, which is the case the Catch below handles. A stored
                    ' string comes back unchanged.
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARSIRANOColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows the error as StrongTypingException with a message that names the
                    ' column and table, and keeps the failed cast as the inner exception. The
                    ' pieces joined by & _ form one sentence.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARSIRANO' in table 'SATTEKHARKARSILASTIR' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Writes through the DataRow indexer, so change tracking, events and column
                ' constraints all apply. To store DBNull, call SetSATTEKHARSIRANONull.
                Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARSIRANOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of SATTEKHARSTKKOD. Like the other properties, its getter throws
        ''' StrongTypingException on DBNull, so test IsSATTEKHARSTKKODNull first when the value may
        ''' be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARSTKKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARSTKKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARSTKKOD' in table 'SATTEKHARKARSILASTIR' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Stores the given string in SATTEKHARSTKKOD through the indexer.
                Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARSTKKODColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of SATTEKHARSTKCINS. Reading it never yields Nothing for a DBNull value; it
        ''' throws instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARSTKCINS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARSTKCINSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARSTKCINS' in table 'SATTEKHARKARSILASTIR' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARSTKCINSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of SATTEKHARMIKTAR. Its values are stored and returned as strings; the code
        ''' here does no numeric parsing or formatting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARMIKTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARMIKTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARMIKTAR' in table 'SATTEKHARKARSILASTIR' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARMIKTARColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SATTEKHARMIKTAR2 is a separate column with its own column object and null state, so
        ''' writing one of SATTEKHARMIKTAR and SATTEKHARMIKTAR2 leaves the other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARMIKTAR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARMIKTAR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARMIKTAR2' in table 'SATTEKHARKARSILASTIR' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARMIKTAR2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of SATTEKCARTEKID. It has the same DBNull-to-StrongTypingException rule as
        ''' the other getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKCARTEKID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARTEKIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKCARTEKID' in table 'SATTEKHARKARSILASTIR' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARTEKIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of SATTEKCARCARKOD, read and written through the cached column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKCARCARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARCARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKCARCARKOD' in table 'SATTEKHARKARSILASTIR' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARCARKODColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of SATTEKCARUNVAN.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKCARUNVAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARUNVANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKCARUNVAN' in table 'SATTEKHARKARSILASTIR' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARUNVANColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of SATTEKCARTUTAR. Like SATTEKHARMIKTAR, it is stored as a string, so any
        ''' arithmetic on it has to convert the value first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKCARTUTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARTUTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKCARTUTAR' in table 'SATTEKHARKARSILASTIR' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARTUTARColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of SATTEKCARTERMINTAR, kept as a string with no conversion here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKCARTERMINTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARTERMINTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKCARTERMINTAR' in table 'SATTEKHARKARSILASTIR' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARTERMINTARColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of SATTEKHARTALEPNO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARTALEPNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARTALEPNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARTALEPNO' in table 'SATTEKHARKARSILASTIR' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARTALEPNOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of SATTEKCARFIYAT, the last typed property of this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKCARFIYAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARFIYATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKCARFIYAT' in table 'SATTEKHARKARSILASTIR' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARFIYATColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null test that guards the SATTEKHARSIRANO getter. Calling it first avoids the
        ''' StrongTypingException that the getter raises for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARSIRANONull() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR.SATTEKHARSIRANOColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKHARSIRANO to DBNull. This is the way to empty the column, because the
        ''' property itself exposes only string values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARSIRANONull()
            Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARSIRANOColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for SATTEKHARSTKKOD on this table. It is separate from the method of the same
        ''' name on satinalma_teklifi2Row, which reads a different table's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARSTKKODNull() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR.SATTEKHARSTKKODColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKHARSTKKOD on this row to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARSTKKODNull()
            Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARSTKKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards the SATTEKHARSTKCINS getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARSTKCINSNull() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR.SATTEKHARSTKCINSColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKHARSTKCINS to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARSTKCINSNull()
            Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARSTKCINSColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards the SATTEKHARMIKTAR getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARMIKTARNull() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR.SATTEKHARMIKTARColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKHARMIKTAR to DBNull. SATTEKHARMIKTAR2 is not affected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARMIKTARNull()
            Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARMIKTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards the SATTEKHARMIKTAR2 getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARMIKTAR2Null() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR.SATTEKHARMIKTAR2Column)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKHARMIKTAR2 to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARMIKTAR2Null()
            Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARMIKTAR2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards the SATTEKCARTEKID getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKCARTEKIDNull() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR.SATTEKCARTEKIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKCARTEKID to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKCARTEKIDNull()
            Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARTEKIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards the SATTEKCARCARKOD getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKCARCARKODNull() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR.SATTEKCARCARKODColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKCARCARKOD to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKCARCARKODNull()
            Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARCARKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards the SATTEKCARUNVAN getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKCARUNVANNull() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR.SATTEKCARUNVANColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKCARUNVAN to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKCARUNVANNull()
            Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARUNVANColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards the SATTEKCARTUTAR getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKCARTUTARNull() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR.SATTEKCARTUTARColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKCARTUTAR to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKCARTUTARNull()
            Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARTUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards the SATTEKCARTERMINTAR getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKCARTERMINTARNull() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR.SATTEKCARTERMINTARColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKCARTERMINTAR to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKCARTERMINTARNull()
            Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARTERMINTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards the SATTEKHARTALEPNO getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARTALEPNONull() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR.SATTEKHARTALEPNOColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKHARTALEPNO to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARTALEPNONull()
            Me(Me.tableSATTEKHARKARSILASTIR.SATTEKHARTALEPNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test that guards the SATTEKCARFIYAT getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKCARFIYATNull() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR.SATTEKCARFIYATColumn)
        End Function
        
        ''' <summary>
        ''' Clears SATTEKCARFIYAT to DBNull, which is the last null setter of this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKCARFIYATNull()
            Me(Me.tableSATTEKHARKARSILASTIR.SATTEKCARFIYATColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SATTEKHARKARSILASTIR2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Works like the SATTEKHARKARSILASTIRRow constructor: the owning table creates the row and
        ''' hands in the builder, and the constructor caches the typed table for TUTAR.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Has to precede the cast below, because Me.Table is set only once the base DataRow is
            ' tied to its table.
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not a
            ' SATTEKHARKARSILASTIR2DataTable.
            Me.tableSATTEKHARKARSILASTIR2 = CType(Me.Table,SATTEKHARKARSILASTIR2DataTable)
        End Sub
        
        ''' <summary>
        ''' String view of TUTAR, the only column this class exposes. For example, a row whose TUTAR
        ''' is DBNull throws StrongTypingException when the property is read, and a row holding
        ''' "100" returns "100".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUTAR() As String
            Get
                Try 
                    ' The cast fails only for DBNull or a value that cannot convert to String.
                    ' Both cases land in the Catch.
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR2.TUTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Wraps the cast failure with a message that names TUTAR and
                    ' SATTEKHARKARSILASTIR2, and keeps the original exception as the inner one.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TUTAR' in table 'SATTEKHARKARSILASTIR2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the string through the DataRow indexer, so the row's state and the
                ' table's events update as they do for any other column write.
                Me(Me.tableSATTEKHARKARSILASTIR2.TUTARColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
