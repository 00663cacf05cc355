Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SATTALEPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALSTKCINS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALSTKCINSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALSTKCINS' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALSTKCINSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALMIKTAR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALMIKTARColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALMIKTAR' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALMIKTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALSTKBRM() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALSTKBRMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALSTKBRM' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALSTKBRMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALDEPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALDEPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALDEPO' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALDEPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALCARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALCARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALCARKOD' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALCARKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALCARUNVAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALCARUNVANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALCARUNVAN' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALCARUNVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALACIKLAMA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALACIKLAMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALACIKLAMA' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALACIKLAMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALEBT0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALEBT0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALEBT0' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALEBT0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALEBT1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALEBT1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALEBT1' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALEBT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALEBT2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALEBT2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALEBT2' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALEBT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALEBT3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALEBT3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALEBT3' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALEBT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALTOPBRMAGR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALTOPBRMAGRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALTOPBRMAGR' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALTOPBRMAGRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALTOPAGR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALTOPAGRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALTOPAGR' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALTOPAGRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALDURUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALDURUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALDURUM' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALDURUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALIPTALNEDEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALIPTALNEDENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALIPTALNEDEN' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALIPTALNEDENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALID' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALSIRKET() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALSIRKETColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALSIRKET' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALSIRKETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALACIKLAMA1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALACIKLAMA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALACIKLAMA1' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALACIKLAMA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALACIKLAMA2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALACIKLAMA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALACIKLAMA2' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALACIKLAMA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALACIKLAMA3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALACIKLAMA3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALACIKLAMA3' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALACIKLAMA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALOZKOD1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALOZKOD1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALOZKOD1' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALOZKOD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALTAKIPNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALTAKIPNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALTAKIPNO' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALTAKIPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALSATONTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALSATONTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALSATONTAR' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALSATONTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALNONull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALNONull()
            Me(Me.tableSATTALEP.TALNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALTARNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALTARNull()
            Me(Me.tableSATTALEP.TALTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALTALEPTARNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALTALEPTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALTALEPTARNull()
            Me(Me.tableSATTALEP.TALTALEPTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALTALEPEDENNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALTALEPEDENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALTALEPEDENNull()
            Me(Me.tableSATTALEP.TALTALEPEDENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALBIRIMAMIRINull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALBIRIMAMIRIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALBIRIMAMIRINull()
            Me(Me.tableSATTALEP.TALBIRIMAMIRIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALKODTIPNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALKODTIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALKODTIPNull()
            Me(Me.tableSATTALEP.TALKODTIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALSTKKODNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALSTKKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALSTKKODNull()
            Me(Me.tableSATTALEP.TALSTKKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALSTKCINSNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALSTKCINSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALSTKCINSNull()
            Me(Me.tableSATTALEP.TALSTKCINSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALMIKTARNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALMIKTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALMIKTARNull()
            Me(Me.tableSATTALEP.TALMIKTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALSTKBRMNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALSTKBRMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALSTKBRMNull()
            Me(Me.tableSATTALEP.TALSTKBRMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALDEPONull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALDEPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALDEPONull()
            Me(Me.tableSATTALEP.TALDEPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALCARKODNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALCARKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALCARKODNull()
            Me(Me.tableSATTALEP.TALCARKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALCARUNVANNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALCARUNVANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALCARUNVANNull()
            Me(Me.tableSATTALEP.TALCARUNVANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALACIKLAMANull() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALACIKLAMAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALACIKLAMANull()
            Me(Me.tableSATTALEP.TALACIKLAMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALEBT0Null() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALEBT0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALEBT0Null()
            Me(Me.tableSATTALEP.TALEBT0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALEBT1Null() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALEBT1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALEBT1Null()
            Me(Me.tableSATTALEP.TALEBT1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALEBT2Null() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALEBT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALEBT2Null()
            Me(Me.tableSATTALEP.TALEBT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALEBT3Null() As Boolean
            Return Me.IsNull(Me.tableSATTALEP.TALEBT3Column)
        End Function
        
    End Class
    
End Class
