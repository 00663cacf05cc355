Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SatinAlmaFiyatRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARTUTAR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARTUTARColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARTUTAR' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARTUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARDOVKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARDOVKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARDOVKOD' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARDOVKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARDOVKUR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARDOVKURColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARDOVKUR' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARDOVKURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARACIKLAMA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARACIKLAMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARACIKLAMA' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARACIKLAMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARVADETAR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARVADETARColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARVADETAR' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARVADETARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARTERMINTAR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARTERMINTARColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARTERMINTAR' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARTERMINTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARVADEGUN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARVADEGUNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARVADEGUN' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARVADEGUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARODEMESEKLI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARODEMESEKLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARODEMESEKLI' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARODEMESEKLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARTESLIMATSEKLI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARTESLIMATSEKLIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARTESLIMATSEKLI' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARTESLIMATSEKLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATFIYSTKKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.SATFIYSTKKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATFIYSTKKOD' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.SATFIYSTKKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATFIYSTKCINS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.SATFIYSTKCINSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATFIYSTKCINS' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.SATFIYSTKCINSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SATFIYMIKTAR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.SATFIYMIKTARColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATFIYMIKTAR' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.SATFIYMIKTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARREFNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARREFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARREFNull()
            Me(Me.tableSatinAlmaFiyat.FIYHARREFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARSIPFLAGNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARSIPFLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARSIPFLAGNull()
            Me(Me.tableSatinAlmaFiyat.FIYHARSIPFLAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARKODTIPNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARKODTIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARKODTIPNull()
            Me(Me.tableSatinAlmaFiyat.FIYHARKODTIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARCARKODNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARCARKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARCARKODNull()
            Me(Me.tableSatinAlmaFiyat.FIYHARCARKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARCARUNVANNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARCARUNVANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARCARUNVANNull()
            Me(Me.tableSatinAlmaFiyat.FIYHARCARUNVANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARFIYATNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARFIYATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARFIYATNull()
            Me(Me.tableSatinAlmaFiyat.FIYHARFIYATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARTUTARNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARTUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARTUTARNull()
            Me(Me.tableSatinAlmaFiyat.FIYHARTUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARDOVKODNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARDOVKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARDOVKODNull()
            Me(Me.tableSatinAlmaFiyat.FIYHARDOVKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARDOVKURNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARDOVKURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARDOVKURNull()
            Me(Me.tableSatinAlmaFiyat.FIYHARDOVKURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARACIKLAMANull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARACIKLAMAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARACIKLAMANull()
            Me(Me.tableSatinAlmaFiyat.FIYHARACIKLAMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARVADETARNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARVADETARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARVADETARNull()
            Me(Me.tableSatinAlmaFiyat.FIYHARVADETARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARTERMINTARNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARTERMINTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARTERMINTARNull()
            Me(Me.tableSatinAlmaFiyat.FIYHARTERMINTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARVADEGUNNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARVADEGUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARVADEGUNNull()
            Me(Me.tableSatinAlmaFiyat.FIYHARVADEGUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARODEMESEKLINull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARODEMESEKLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARODEMESEKLINull()
            Me(Me.tableSatinAlmaFiyat.FIYHARODEMESEKLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIYHARTESLIMATSEKLINull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.FIYHARTESLIMATSEKLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIYHARTESLIMATSEKLINull()
            Me(Me.tableSatinAlmaFiyat.FIYHARTESLIMATSEKLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATFIYSTKKODNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.SATFIYSTKKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATFIYSTKKODNull()
            Me(Me.tableSatinAlmaFiyat.SATFIYSTKKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATFIYSTKCINSNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.SATFIYSTKCINSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATFIYSTKCINSNull()
            Me(Me.tableSatinAlmaFiyat.SATFIYSTKCINSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSATFIYMIKTARNull() As Boolean
            Return Me.IsNull(Me.tableSatinAlmaFiyat.SATFIYMIKTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSATFIYMIKTARNull()
            Me(Me.tableSatinAlmaFiyat.SATFIYMIKTARColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SATTALEPRow
        Inherits Global.System.Data.DataRow
        
        Private tableSATTALEP As SATTALEPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSATTALEP = CType(Me.Table,SATTALEPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALNO' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALTAR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALTARColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALTAR' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALTALEPTAR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALTALEPTARColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALTALEPTAR' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALTALEPTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALTALEPEDEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALTALEPEDENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALTALEPEDEN' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALTALEPEDENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALBIRIMAMIRI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALBIRIMAMIRIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALBIRIMAMIRI' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALBIRIMAMIRIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALKODTIP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALKODTIPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALKODTIP' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALKODTIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TALSTKKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSATTALEP.TALSTKKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALSTKKOD' in table 'SATTALEP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSATTALEP.TALSTKKODColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
