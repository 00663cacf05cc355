Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SATTALEPTEKLIFRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALDURUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALDURUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALDURUM' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALDURUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALIPTALNEDEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALIPTALNEDENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALIPTALNEDEN' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALIPTALNEDENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALID' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALSIRKET() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALSIRKETColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALSIRKET' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALSIRKETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARFIYAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARFIYATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARFIYAT' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARFIYATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARTUTAR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARTUTARColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARTUTAR' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARTUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARTERMINTAR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARTERMINTARColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARTERMINTAR' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARTERMINTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARVADEGUN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARVADEGUNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARVADEGUN' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARVADEGUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARVADETAR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARVADETARColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARVADETAR' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARVADETARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARDOVKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARDOVKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARDOVKOD' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARDOVKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARDOVKUR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARDOVKURColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARDOVKUR' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARDOVKURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARISKYUZ1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARISKYUZ1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARISKYUZ1' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARISKYUZ1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARISKYUZ2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARISKYUZ2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARISKYUZ2' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARISKYUZ2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARISKYUZ3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARISKYUZ3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARISKYUZ3' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARISKYUZ3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARKDVYUZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARKDVYUZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARKDVYUZ' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARKDVYUZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARACIKLAMA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARACIKLAMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARACIKLAMA' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARACIKLAMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARODEMESEKLI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARODEMESEKLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARODEMESEKLI' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARODEMESEKLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARTESSEKLI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARTESSEKLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARTESSEKLI' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARTESSEKLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARKDVTUTARI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARKDVTUTARIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARKDVTUTARI' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARKDVTUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARKDVMATRAHI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARKDVMATRAHIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARKDVMATRAHI' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARKDVMATRAHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARINDTOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARINDTOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARINDTOP' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARINDTOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARGENTOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.SATTEKHARGENTOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARGENTOP' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.SATTEKHARGENTOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALTAKIPNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALTAKIPNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALTAKIPNO' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALTAKIPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALSATONTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEPTEKLIF.TALSATONTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALSATONTAR' in table 'SATTALEPTEKLIF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEPTEKLIF.TALSATONTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALNONull() As Boolean
            Return Me.IsNull(Me.tableSATTALEPTEKLIF.TALNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALNONull()
            Me(Me.tableSATTALEPTEKLIF.TALNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALTARNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEPTEKLIF.TALTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALTARNull()
            Me(Me.tableSATTALEPTEKLIF.TALTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALTALEPTARNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEPTEKLIF.TALTALEPTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALTALEPTARNull()
            Me(Me.tableSATTALEPTEKLIF.TALTALEPTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALTALEPEDENNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEPTEKLIF.TALTALEPEDENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALTALEPEDENNull()
            Me(Me.tableSATTALEPTEKLIF.TALTALEPEDENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALBIRIMAMIRINull() As Boolean
            Return Me.IsNull(Me.tableSATTALEPTEKLIF.TALBIRIMAMIRIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALBIRIMAMIRINull()
            Me(Me.tableSATTALEPTEKLIF.TALBIRIMAMIRIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALKODTIPNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEPTEKLIF.TALKODTIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALKODTIPNull()
            Me(Me.tableSATTALEPTEKLIF.TALKODTIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALSTKKODNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEPTEKLIF.TALSTKKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALSTKKODNull()
            Me(Me.tableSATTALEPTEKLIF.TALSTKKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALSTKCINSNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEPTEKLIF.TALSTKCINSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALSTKCINSNull()
            Me(Me.tableSATTALEPTEKLIF.TALSTKCINSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALMIKTARNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEPTEKLIF.TALMIKTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALMIKTARNull()
            Me(Me.tableSATTALEPTEKLIF.TALMIKTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALSTKBRMNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEPTEKLIF.TALSTKBRMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALSTKBRMNull()
            Me(Me.tableSATTALEPTEKLIF.TALSTKBRMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALDEPONull() As Boolean
            Return Me.IsNull(Me.tableSATTALEPTEKLIF.TALDEPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALDEPONull()
            Me(Me.tableSATTALEPTEKLIF.TALDEPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALCARKODNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEPTEKLIF.TALCARKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTALCARKODNull()
            Me(Me.tableSATTALEPTEKLIF.TALCARKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTALCARUNVANNull() As Boolean
            Return Me.IsNull(Me.tableSATTALEPTEKLIF.TALCARUNVANColumn)
        End Function
        
    End Class
    
End Class
