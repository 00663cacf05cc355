Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SATTEKHARKARSILASTIR2Row
        Inherits Global.System.Data.DataRow
        
        Private tableSATTEKHARKARSILASTIR2 As SATTEKHARKARSILASTIR2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKCARCARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR2.SATTEKCARCARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKCARCARKOD' in table 'SATTEKHARKARSILASTIR2' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTEKHARKARSILASTIR2.SATTEKCARCARKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKCARUNVAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTEKHARKARSILASTIR2.SATTEKCARUNVANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKCARUNVAN' in table 'SATTEKHARKARSILASTIR2' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTEKHARKARSILASTIR2.SATTEKCARUNVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTUTARNull() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR2.TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTUTARNull()
            Me(Me.tableSATTEKHARKARSILASTIR2.TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKCARCARKODNull() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR2.SATTEKCARCARKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKCARCARKODNull()
            Me(Me.tableSATTEKHARKARSILASTIR2.SATTEKCARCARKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATTEKCARUNVANNull() As Boolean
            Return Me.IsNull(Me.tableSATTEKHARKARSILASTIR2.SATTEKCARUNVANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATTEKCARUNVANNull()
            Me(Me.tableSATTEKHARKARSILASTIR2.SATTEKCARUNVANColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class depo_fisiRow
        Inherits Global.System.Data.DataRow
        
        Private tabledepo_fisi As depo_fisiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledepo_fisi = CType(Me.Table,depo_fisiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STKFISANADEPO() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepo_fisi.STKFISANADEPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STKFISANADEPO' in table 'depo_fisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepo_fisi.STKFISANADEPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STKFISKARDEPO() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepo_fisi.STKFISKARDEPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STKFISKARDEPO' in table 'depo_fisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepo_fisi.STKFISKARDEPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STKFISTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepo_fisi.STKFISTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STKFISTAR' in table 'depo_fisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepo_fisi.STKFISTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STKFISEVRAKNO1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepo_fisi.STKFISEVRAKNO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STKFISEVRAKNO1' in table 'depo_fisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepo_fisi.STKFISEVRAKNO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STKHARSTKKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepo_fisi.STKHARSTKKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STKHARSTKKOD' in table 'depo_fisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepo_fisi.STKHARSTKKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STKHARSTKCINS() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepo_fisi.STKHARSTKCINSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STKHARSTKCINS' in table 'depo_fisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepo_fisi.STKHARSTKCINSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STKHARMIKTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepo_fisi.STKHARMIKTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STKHARMIKTAR' in table 'depo_fisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepo_fisi.STKHARMIKTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STKHARMIKTAR2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepo_fisi.STKHARMIKTAR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STKHARMIKTAR2' in table 'depo_fisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepo_fisi.STKHARMIKTAR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STKHARACIKLAMA() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepo_fisi.STKHARACIKLAMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STKHARACIKLAMA' in table 'depo_fisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepo_fisi.STKHARACIKLAMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STKHARCARUNVAN() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepo_fisi.STKHARCARUNVANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STKHARCARUNVAN' in table 'depo_fisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepo_fisi.STKHARCARUNVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STKBAKIYE2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepo_fisi.STKBAKIYE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STKBAKIYE2' in table 'depo_fisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepo_fisi.STKBAKIYE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STKRAFKODU() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepo_fisi.STKRAFKODUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STKRAFKODU' in table 'depo_fisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepo_fisi.STKRAFKODUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STKREYKODU() As String
            Get
                Try 
                    Return CType(Me(Me.tabledepo_fisi.STKREYKODUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STKREYKODU' in table 'depo_fisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledepo_fisi.STKREYKODUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTKFISANADEPONull() As Boolean
            Return Me.IsNull(Me.tabledepo_fisi.STKFISANADEPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTKFISANADEPONull()
            Me(Me.tabledepo_fisi.STKFISANADEPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTKFISKARDEPONull() As Boolean
            Return Me.IsNull(Me.tabledepo_fisi.STKFISKARDEPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTKFISKARDEPONull()
            Me(Me.tabledepo_fisi.STKFISKARDEPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTKFISTARNull() As Boolean
            Return Me.IsNull(Me.tabledepo_fisi.STKFISTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTKFISTARNull()
            Me(Me.tabledepo_fisi.STKFISTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTKFISEVRAKNO1Null() As Boolean
            Return Me.IsNull(Me.tabledepo_fisi.STKFISEVRAKNO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTKFISEVRAKNO1Null()
            Me(Me.tabledepo_fisi.STKFISEVRAKNO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTKHARSTKKODNull() As Boolean
            Return Me.IsNull(Me.tabledepo_fisi.STKHARSTKKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTKHARSTKKODNull()
            Me(Me.tabledepo_fisi.STKHARSTKKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTKHARSTKCINSNull() As Boolean
            Return Me.IsNull(Me.tabledepo_fisi.STKHARSTKCINSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTKHARSTKCINSNull()
            Me(Me.tabledepo_fisi.STKHARSTKCINSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTKHARMIKTARNull() As Boolean
            Return Me.IsNull(Me.tabledepo_fisi.STKHARMIKTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTKHARMIKTARNull()
            Me(Me.tabledepo_fisi.STKHARMIKTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTKHARMIKTAR2Null() As Boolean
            Return Me.IsNull(Me.tabledepo_fisi.STKHARMIKTAR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTKHARMIKTAR2Null()
            Me(Me.tabledepo_fisi.STKHARMIKTAR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTKHARACIKLAMANull() As Boolean
            Return Me.IsNull(Me.tabledepo_fisi.STKHARACIKLAMAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTKHARACIKLAMANull()
            Me(Me.tabledepo_fisi.STKHARACIKLAMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTKHARCARUNVANNull() As Boolean
            Return Me.IsNull(Me.tabledepo_fisi.STKHARCARUNVANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTKHARCARUNVANNull()
            Me(Me.tabledepo_fisi.STKHARCARUNVANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTKBAKIYE2Null() As Boolean
            Return Me.IsNull(Me.tabledepo_fisi.STKBAKIYE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTKBAKIYE2Null()
            Me(Me.tabledepo_fisi.STKBAKIYE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTKRAFKODUNull() As Boolean
            Return Me.IsNull(Me.tabledepo_fisi.STKRAFKODUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTKRAFKODUNull()
            Me(Me.tabledepo_fisi.STKRAFKODUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTKREYKODUNull() As Boolean
            Return Me.IsNull(Me.tabledepo_fisi.STKREYKODUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTKREYKODUNull()
            Me(Me.tabledepo_fisi.STKREYKODUColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ParcaSacCikisRow
        Inherits Global.System.Data.DataRow
        
        Private tableParcaSacCikis As ParcaSacCikisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParcaSacCikis = CType(Me.Table,ParcaSacCikisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACTAR' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACPARTINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACPARTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACPARTINO' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACPARTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACISEMRINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACISEMRINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACISEMRINO' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACISEMRINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACSTKCINS() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACSTKCINSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACSTKCINS' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACSTKCINSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACEN' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACBOY() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACBOYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACBOY' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACBOYColumn) = value
            End Set
        End Property
    End Class
    
End Class
