Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BaBsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DONEM() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.DONEMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DONEM' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.DONEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.TIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPI' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.TIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIRKETADRESI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.SIRKETADRESIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIRKETADRESI' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.SIRKETADRESIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIRKET() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.SIRKETColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIRKET' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.SIRKETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFATFISCARKODNull() As Boolean
            Return Me.IsNull(Me.tableBaBs.FATFISCARKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFATFISCARKODNull()
            Me(Me.tableBaBs.FATFISCARKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFATFISCARUNVANNull() As Boolean
            Return Me.IsNull(Me.tableBaBs.FATFISCARUNVANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFATFISCARUNVANNull()
            Me(Me.tableBaBs.FATFISCARUNVANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARVERDAIRENull() As Boolean
            Return Me.IsNull(Me.tableBaBs.CARVERDAIREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARVERDAIRENull()
            Me(Me.tableBaBs.CARVERDAIREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADRTEL1Null() As Boolean
            Return Me.IsNull(Me.tableBaBs.ADRTEL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADRTEL1Null()
            Me(Me.tableBaBs.ADRTEL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADRFAX1Null() As Boolean
            Return Me.IsNull(Me.tableBaBs.ADRFAX1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADRFAX1Null()
            Me(Me.tableBaBs.ADRFAX1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADREMAIL1Null() As Boolean
            Return Me.IsNull(Me.tableBaBs.ADREMAIL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADREMAIL1Null()
            Me(Me.tableBaBs.ADREMAIL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFATFISEVRAKNO1Null() As Boolean
            Return Me.IsNull(Me.tableBaBs.FATFISEVRAKNO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFATFISEVRAKNO1Null()
            Me(Me.tableBaBs.FATFISEVRAKNO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFATFISKDVMATRAHINull() As Boolean
            Return Me.IsNull(Me.tableBaBs.FATFISKDVMATRAHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFATFISKDVMATRAHINull()
            Me(Me.tableBaBs.FATFISKDVMATRAHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTOPLAMNull() As Boolean
            Return Me.IsNull(Me.tableBaBs.TOPLAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTOPLAMNull()
            Me(Me.tableBaBs.TOPLAMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTARIHNull() As Boolean
            Return Me.IsNull(Me.tableBaBs.TARIHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTARIHNull()
            Me(Me.tableBaBs.TARIHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIRKETADINull() As Boolean
            Return Me.IsNull(Me.tableBaBs.SIRKETADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIRKETADINull()
            Me(Me.tableBaBs.SIRKETADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIRKETVERGINONull() As Boolean
            Return Me.IsNull(Me.tableBaBs.SIRKETVERGINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIRKETVERGINONull()
            Me(Me.tableBaBs.SIRKETVERGINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIRKETTELNull() As Boolean
            Return Me.IsNull(Me.tableBaBs.SIRKETTELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIRKETTELNull()
            Me(Me.tableBaBs.SIRKETTELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIRKETFAXNull() As Boolean
            Return Me.IsNull(Me.tableBaBs.SIRKETFAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIRKETFAXNull()
            Me(Me.tableBaBs.SIRKETFAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIRKETWEBNull() As Boolean
            Return Me.IsNull(Me.tableBaBs.SIRKETWEBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIRKETWEBNull()
            Me(Me.tableBaBs.SIRKETWEBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIRKETMAILNull() As Boolean
            Return Me.IsNull(Me.tableBaBs.SIRKETMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIRKETMAILNull()
            Me(Me.tableBaBs.SIRKETMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDONEMNull() As Boolean
            Return Me.IsNull(Me.tableBaBs.DONEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDONEMNull()
            Me(Me.tableBaBs.DONEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTIPINull() As Boolean
            Return Me.IsNull(Me.tableBaBs.TIPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTIPINull()
            Me(Me.tableBaBs.TIPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIRKETADRESINull() As Boolean
            Return Me.IsNull(Me.tableBaBs.SIRKETADRESIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIRKETADRESINull()
            Me(Me.tableBaBs.SIRKETADRESIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIRKETNull() As Boolean
            Return Me.IsNull(Me.tableBaBs.SIRKETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIRKETNull()
            Me(Me.tableBaBs.SIRKETColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class satinalma_teklifiRow
        Inherits Global.System.Data.DataRow
        
        Private tablesatinalma_teklifi As satinalma_teklifiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesatinalma_teklifi = CType(Me.Table,satinalma_teklifiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARREFNO() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARREFNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARREFNO' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARREFNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARTAR' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARODEMESEKLI() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARODEMESEKLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARODEMESEKLI' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARODEMESEKLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHAREVRAKNO() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHAREVRAKNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHAREVRAKNO' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHAREVRAKNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARVADETAR() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARVADETARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARVADETAR' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARVADETARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARTESLIMAT() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARTESLIMATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARTESLIMAT' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARTESLIMATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARSIRANO() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARSIRANOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARSIRANO' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARSIRANOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARSTKKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARSTKKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARSTKKOD' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARSTKKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARSTKCINS() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARSTKCINSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARSTKCINS' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARSTKCINSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARKALITE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARKALITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARKALITE' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARKALITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARMARKA() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARMARKAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARMARKA' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARMARKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARMEKANIK() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARMEKANIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARMEKANIK' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARMEKANIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHAROZKUTLE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHAROZKUTLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHAROZKUTLE' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHAROZKUTLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHAREN() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHAREN' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATTEKHARBOY() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_teklifi.SATTEKHARBOYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATTEKHARBOY' in table 'satinalma_teklifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_teklifi.SATTEKHARBOYColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
