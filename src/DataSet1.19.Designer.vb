Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class satinalma_siparisiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPHARSTKBRM() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPHARSTKBRMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPHARSTKBRM' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPHARSTKBRMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISCARKODNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISCARKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISCARKODNull()
            Me(Me.tablesatinalma_siparisi.SIPFISCARKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISCARUNVANNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISCARUNVANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISCARUNVANNull()
            Me(Me.tablesatinalma_siparisi.SIPFISCARUNVANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISADRES1Null() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISADRES1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISADRES1Null()
            Me(Me.tablesatinalma_siparisi.SIPFISADRES1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISADRILNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISADRILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISADRILNull()
            Me(Me.tablesatinalma_siparisi.SIPFISADRILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISADRILCENull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISADRILCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISADRILCENull()
            Me(Me.tablesatinalma_siparisi.SIPFISADRILCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISVADETARNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISVADETARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISVADETARNull()
            Me(Me.tablesatinalma_siparisi.SIPFISVADETARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISTERMINTARNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISTERMINTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISTERMINTARNull()
            Me(Me.tablesatinalma_siparisi.SIPFISTERMINTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISTARNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISTARNull()
            Me(Me.tablesatinalma_siparisi.SIPFISTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISEVRAKNO1Null() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISEVRAKNO1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISEVRAKNO1Null()
            Me(Me.tablesatinalma_siparisi.SIPFISEVRAKNO1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISEVRAKNO2Null() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISEVRAKNO2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISEVRAKNO2Null()
            Me(Me.tablesatinalma_siparisi.SIPFISEVRAKNO2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISEVRAKNO3Null() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISEVRAKNO3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISEVRAKNO3Null()
            Me(Me.tablesatinalma_siparisi.SIPFISEVRAKNO3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPHARSTKKODNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPHARSTKKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPHARSTKKODNull()
            Me(Me.tablesatinalma_siparisi.SIPHARSTKKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISMALTOPNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISMALTOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISMALTOPNull()
            Me(Me.tablesatinalma_siparisi.SIPFISMALTOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISGENTOPLAMNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISGENTOPLAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISGENTOPLAMNull()
            Me(Me.tablesatinalma_siparisi.SIPFISGENTOPLAMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPHARTUTARNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPHARTUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPHARTUTARNull()
            Me(Me.tablesatinalma_siparisi.SIPHARTUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPHARFIYATNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPHARFIYATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPHARFIYATNull()
            Me(Me.tablesatinalma_siparisi.SIPHARFIYATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPHARMIKTAR2Null() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPHARMIKTAR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPHARMIKTAR2Null()
            Me(Me.tablesatinalma_siparisi.SIPHARMIKTAR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPHARMIKTARNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPHARMIKTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPHARMIKTARNull()
            Me(Me.tablesatinalma_siparisi.SIPHARMIKTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPHARSTKCINSNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPHARSTKCINSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPHARSTKCINSNull()
            Me(Me.tablesatinalma_siparisi.SIPHARSTKCINSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISKDVMATRAHINull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISKDVMATRAHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISKDVMATRAHINull()
            Me(Me.tablesatinalma_siparisi.SIPFISKDVMATRAHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPFISKDVTUTARINull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPFISKDVTUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPFISKDVTUTARINull()
            Me(Me.tablesatinalma_siparisi.SIPFISKDVTUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIPHARSTKBRMNull() As Boolean
            Return Me.IsNull(Me.tablesatinalma_siparisi.SIPHARSTKBRMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIPHARSTKBRMNull()
            Me(Me.tablesatinalma_siparisi.SIPHARSTKBRMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BaBsRow
        Inherits Global.System.Data.DataRow
        
        Private tableBaBs As BaBsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBaBs = CType(Me.Table,BaBsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FATFISCARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.FATFISCARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FATFISCARKOD' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.FATFISCARKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FATFISCARUNVAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.FATFISCARUNVANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FATFISCARUNVAN' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.FATFISCARUNVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARVERDAIRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.CARVERDAIREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARVERDAIRE' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.CARVERDAIREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADRTEL1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.ADRTEL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADRTEL1' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.ADRTEL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADRFAX1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.ADRFAX1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADRFAX1' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.ADRFAX1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADREMAIL1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.ADREMAIL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADREMAIL1' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.ADREMAIL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FATFISEVRAKNO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.FATFISEVRAKNO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FATFISEVRAKNO1' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.FATFISEVRAKNO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FATFISKDVMATRAHI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.FATFISKDVMATRAHIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FATFISKDVMATRAHI' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.FATFISKDVMATRAHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOPLAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.TOPLAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOPLAM' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.TOPLAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TARIH() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.TARIHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIH' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.TARIHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIRKETADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.SIRKETADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIRKETADI' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.SIRKETADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIRKETVERGINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.SIRKETVERGINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIRKETVERGINO' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.SIRKETVERGINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIRKETTEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.SIRKETTELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIRKETTEL' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.SIRKETTELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIRKETFAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.SIRKETFAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIRKETFAX' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.SIRKETFAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIRKETWEB() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.SIRKETWEBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIRKETWEB' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.SIRKETWEBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIRKETMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaBs.SIRKETMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIRKETMAIL' in table 'BaBs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaBs.SIRKETMAILColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
