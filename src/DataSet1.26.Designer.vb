Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SATTALEPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALEBT3Null()
            Me(Me.tableSATTALEP.TALEBT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALTOPBRMAGRNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALTOPBRMAGRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALTOPBRMAGRNull()
            Me(Me.tableSATTALEP.TALTOPBRMAGRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALTOPAGRNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALTOPAGRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALTOPAGRNull()
            Me(Me.tableSATTALEP.TALTOPAGRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALDURUMNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALDURUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALDURUMNull()
            Me(Me.tableSATTALEP.TALDURUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALIPTALNEDENNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALIPTALNEDENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALIPTALNEDENNull()
            Me(Me.tableSATTALEP.TALIPTALNEDENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALIDNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALIDNull()
            Me(Me.tableSATTALEP.TALIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALSIRKETNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALSIRKETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALSIRKETNull()
            Me(Me.tableSATTALEP.TALSIRKETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALACIKLAMA1Null() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALACIKLAMA1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALACIKLAMA1Null()
            Me(Me.tableSATTALEP.TALACIKLAMA1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALACIKLAMA2Null() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALACIKLAMA2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALACIKLAMA2Null()
            Me(Me.tableSATTALEP.TALACIKLAMA2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALACIKLAMA3Null() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALACIKLAMA3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALACIKLAMA3Null()
            Me(Me.tableSATTALEP.TALACIKLAMA3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALOZKOD1Null() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALOZKOD1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALOZKOD1Null()
            Me(Me.tableSATTALEP.TALOZKOD1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALTAKIPNONull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALTAKIPNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALTAKIPNONull()
            Me(Me.tableSATTALEP.TALTAKIPNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALSATONTARNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALSATONTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALSATONTARNull()
            Me(Me.tableSATTALEP.TALSATONTARColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SATTALEPTEKLIFRow
        Inherits Global.System.Data.DataRow
        
        Private tableSATTALEPTEKLIF As SATTALEPTEKLIFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSATTALEPTEKLIF = CType(Me.Table,SATTALEPTEKLIFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALNO' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALTAR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALTARColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALTAR' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALTALEPTAR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALTALEPTARColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALTALEPTAR' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALTALEPTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALTALEPEDEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALTALEPEDENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALTALEPEDEN' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALTALEPEDENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALBIRIMAMIRI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALBIRIMAMIRIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALBIRIMAMIRI' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALBIRIMAMIRIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALKODTIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALKODTIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALKODTIP' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALKODTIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALSTKKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALSTKKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALSTKKOD' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALSTKKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALSTKCINS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALSTKCINSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALSTKCINS' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALSTKCINSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALMIKTAR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALMIKTARColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALMIKTAR' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALMIKTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALSTKBRM() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALSTKBRMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALSTKBRM' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALSTKBRMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALDEPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALDEPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALDEPO' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALDEPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALCARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALCARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALCARKOD' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALCARKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALCARUNVAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALCARUNVANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALCARUNVAN' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALCARUNVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALACIKLAMA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALACIKLAMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALACIKLAMA' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALACIKLAMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALACIKLAMA1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALACIKLAMA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALACIKLAMA1' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALACIKLAMA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALACIKLAMA2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALACIKLAMA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALACIKLAMA2' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALACIKLAMA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALACIKLAMA3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALACIKLAMA3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALACIKLAMA3' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALACIKLAMA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALOZKOD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALOZKOD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALOZKOD1' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALOZKOD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALEBT0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALEBT0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALEBT0' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALEBT0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALEBT1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALEBT1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALEBT1' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALEBT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALEBT2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALEBT2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALEBT2' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALEBT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALEBT3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALEBT3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALEBT3' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALEBT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALTOPBRMAGR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALTOPBRMAGRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALTOPBRMAGR' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALTOPBRMAGRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALTOPAGR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALTOPAGRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALTOPAGR' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALTOPAGRColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
