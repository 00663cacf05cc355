Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class satinalma_teklifiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARKALINLIK() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARKALINLIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARKALINLIK' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARKALINLIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARMIKTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARMIKTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARMIKTAR' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARMIKTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARMIKTAR2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARMIKTAR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARMIKTAR2' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARMIKTAR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARMIKTAR3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARMIKTAR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARMIKTAR3' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARMIKTAR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARTALEPNO() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARTALEPNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARTALEPNO' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARTALEPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARTAKIPNO() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARTAKIPNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARTAKIPNO' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARTAKIPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARREFNONull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARREFNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARREFNONull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARREFNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARTARNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARTARNull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARODEMESEKLINull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARODEMESEKLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARODEMESEKLINull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARODEMESEKLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHAREVRAKNONull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHAREVRAKNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHAREVRAKNONull()
            Me(Me.tablesatinalma_teklifi.SATTEKHAREVRAKNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARVADETARNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARVADETARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARVADETARNull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARVADETARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARTESLIMATNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARTESLIMATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARTESLIMATNull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARTESLIMATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARSIRANONull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARSIRANOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARSIRANONull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARSIRANOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARSTKKODNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARSTKKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARSTKKODNull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARSTKKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARSTKCINSNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARSTKCINSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARSTKCINSNull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARSTKCINSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARKALITENull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARKALITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARKALITENull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARKALITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARMARKANull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARMARKAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARMARKANull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARMARKAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARMEKANIKNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARMEKANIKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARMEKANIKNull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARMEKANIKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHAROZKUTLENull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHAROZKUTLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHAROZKUTLENull()
            Me(Me.tablesatinalma_teklifi.SATTEKHAROZKUTLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARENNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARENNull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARBOYNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARBOYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARBOYNull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARBOYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARKALINLIKNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARKALINLIKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARKALINLIKNull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARKALINLIKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARMIKTARNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARMIKTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARMIKTARNull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARMIKTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARMIKTAR2Null() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARMIKTAR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARMIKTAR2Null()
            Me(Me.tablesatinalma_teklifi.SATTEKHARMIKTAR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARMIKTAR3Null() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARMIKTAR3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARMIKTAR3Null()
            Me(Me.tablesatinalma_teklifi.SATTEKHARMIKTAR3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARTALEPNONull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARTALEPNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARTALEPNONull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARTALEPNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKHARTAKIPNONull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_teklifi.SATTEKHARTAKIPNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKHARTAKIPNONull()
            Me(Me.tablesatinalma_teklifi.SATTEKHARTAKIPNOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class satinalma_teklifi2Row
        Inherits Global.System.Data.DataRow
        
        Private tablesatinalma_teklifi2 As satinalma_teklifi2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesatinalma_teklifi2 = CType(Me.Table,satinalma_teklifi2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARSTKKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi2.SATTEKHARSTKKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARSTKKOD' in table 'satinalma_teklifi2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi2.SATTEKHARSTKKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARSTKCINS() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi2.SATTEKHARSTKCINSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARSTKCINS' in table 'satinalma_teklifi2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi2.SATTEKHARSTKCINSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARMIKTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi2.SATTEKHARMIKTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARMIKTAR' in table 'satinalma_teklifi2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi2.SATTEKHARMIKTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKCARFIYAT() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi2.SATTEKCARFIYATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKCARFIYAT' in table 'satinalma_teklifi2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi2.SATTEKCARFIYATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKCARTERMINTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi2.SATTEKCARTERMINTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKCARTERMINTAR' in table 'satinalma_teklifi2' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi2.SATTEKCARTERMINTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKCARACIKLAMA() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi2.SATTEKCARACIKLAMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKCARACIKLAMA' in table 'satinalma_teklifi2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi2.SATTEKCARACIKLAMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi2.CARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARKOD' in table 'satinalma_teklifi2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi2.CARKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARUNVAN() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi2.CARUNVANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARUNVAN' in table 'satinalma_teklifi2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi2.CARUNVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARTUTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi2.SATTEKHARTUTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARTUTAR' in table 'satinalma_teklifi2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi2.SATTEKHARTUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIRANO() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi2.SIRANOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIRANO' in table 'satinalma_teklifi2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi2.SIRANOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
