Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParcaSacCikisRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACKALINLIK() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACKALINLIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACKALINLIK' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACKALINLIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACMARKA() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACMARKAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACMARKA' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACMARKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACKALITE() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACKALITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACKALITE' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACKALITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACMIKTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACMIKTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACMIKTAR' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACMIKTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACMIKTAR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACMIKTAR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACMIKTAR2' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACMIKTAR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACRAFKODU() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACRAFKODUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACRAFKODU' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACRAFKODUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACREYKODU() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACREYKODUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACREYKODU' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACREYKODUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACCARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACCARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACCARKOD' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACCARKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACCARUNVAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACCARUNVANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACCARUNVAN' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACCARUNVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACACIKLAMA1() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACACIKLAMA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACACIKLAMA1' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACACIKLAMA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACACIKLAMA2() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACACIKLAMA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACACIKLAMA2' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACACIKLAMA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACACIKLAMA3() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACACIKLAMA3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACACIKLAMA3' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACACIKLAMA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARSACMEKANIK() As String
            Get
                Try 
                    Return CType(Me(Me.tableParcaSacCikis.PARSACMEKANIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARSACMEKANIK' in table 'ParcaSacCikis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParcaSacCikis.PARSACMEKANIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACTARNull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACTARNull()
            Me(Me.tableParcaSacCikis.PARSACTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACPARTINONull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACPARTINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACPARTINONull()
            Me(Me.tableParcaSacCikis.PARSACPARTINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACISEMRINONull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACISEMRINOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACISEMRINONull()
            Me(Me.tableParcaSacCikis.PARSACISEMRINOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACSTKCINSNull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACSTKCINSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACSTKCINSNull()
            Me(Me.tableParcaSacCikis.PARSACSTKCINSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACENNull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACENNull()
            Me(Me.tableParcaSacCikis.PARSACENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACBOYNull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACBOYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACBOYNull()
            Me(Me.tableParcaSacCikis.PARSACBOYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACKALINLIKNull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACKALINLIKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACKALINLIKNull()
            Me(Me.tableParcaSacCikis.PARSACKALINLIKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACMARKANull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACMARKAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACMARKANull()
            Me(Me.tableParcaSacCikis.PARSACMARKAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACKALITENull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACKALITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACKALITENull()
            Me(Me.tableParcaSacCikis.PARSACKALITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACMIKTARNull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACMIKTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACMIKTARNull()
            Me(Me.tableParcaSacCikis.PARSACMIKTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACMIKTAR2Null() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACMIKTAR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACMIKTAR2Null()
            Me(Me.tableParcaSacCikis.PARSACMIKTAR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACRAFKODUNull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACRAFKODUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACRAFKODUNull()
            Me(Me.tableParcaSacCikis.PARSACRAFKODUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACREYKODUNull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACREYKODUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACREYKODUNull()
            Me(Me.tableParcaSacCikis.PARSACREYKODUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACCARKODNull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACCARKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACCARKODNull()
            Me(Me.tableParcaSacCikis.PARSACCARKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACCARUNVANNull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACCARUNVANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACCARUNVANNull()
            Me(Me.tableParcaSacCikis.PARSACCARUNVANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACACIKLAMA1Null() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACACIKLAMA1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACACIKLAMA1Null()
            Me(Me.tableParcaSacCikis.PARSACACIKLAMA1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACACIKLAMA2Null() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACACIKLAMA2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACACIKLAMA2Null()
            Me(Me.tableParcaSacCikis.PARSACACIKLAMA2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACACIKLAMA3Null() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACACIKLAMA3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACACIKLAMA3Null()
            Me(Me.tableParcaSacCikis.PARSACACIKLAMA3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARSACMEKANIKNull() As Boolean
            Return Me.IsNull(Me.tableParcaSacCikis.PARSACMEKANIKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARSACMEKANIKNull()
            Me(Me.tableParcaSacCikis.PARSACMEKANIKColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SatinAlmaFiyatRow
        Inherits Global.System.Data.DataRow
        
        Private tableSatinAlmaFiyat As SatinAlmaFiyatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSatinAlmaFiyat = CType(Me.Table,SatinAlmaFiyatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARREF() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARREFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARREF' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARREFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARSIPFLAG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARSIPFLAGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARSIPFLAG' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARSIPFLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARKODTIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARKODTIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARKODTIP' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARKODTIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARCARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARCARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARCARKOD' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARCARKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARCARUNVAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARCARUNVANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARCARUNVAN' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARCARUNVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIYHARFIYAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSatinAlmaFiyat.FIYHARFIYATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYHARFIYAT' in table 'SatinAlmaFiyat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSatinAlmaFiyat.FIYHARFIYATColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
