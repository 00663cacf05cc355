Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class siparis_etiket2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARUNVAN() As String
            Get
                Try 
                    Return CType(Me(Me.tablesiparis_etiket2.CARUNVANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CARUNVAN' in table 'siparis_etiket2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesiparis_etiket2.CARUNVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EVRAKNO() As String
            Get
                Try 
                    Return CType(Me(Me.tablesiparis_etiket2.EVRAKNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EVRAKNO' in table 'siparis_etiket2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesiparis_etiket2.EVRAKNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Parca() As String
            Get
                Try 
                    Return CType(Me(Me.tablesiparis_etiket2.ParcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parca' in table 'siparis_etiket2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesiparis_etiket2.ParcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIRANO() As String
            Get
                Try 
                    Return CType(Me(Me.tablesiparis_etiket2.SIRANOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIRANO' in table 'siparis_etiket2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesiparis_etiket2.SIRANOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Kalite() As String
            Get
                Try 
                    Return CType(Me(Me.tablesiparis_etiket2.KaliteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kalite' in table 'siparis_etiket2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesiparis_etiket2.KaliteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Adet() As String
            Get
                Try 
                    Return CType(Me(Me.tablesiparis_etiket2.AdetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adet' in table 'siparis_etiket2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesiparis_etiket2.AdetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Kalinlik() As String
            Get
                Try 
                    Return CType(Me(Me.tablesiparis_etiket2.KalinlikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kalinlik' in table 'siparis_etiket2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesiparis_etiket2.KalinlikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property termintar() As String
            Get
                Try 
                    Return CType(Me(Me.tablesiparis_etiket2.termintarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termintar' in table 'siparis_etiket2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesiparis_etiket2.termintarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARUNVANNull() As Boolean
            Return Me.IsNull(Me.tablesiparis_etiket2.CARUNVANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARUNVANNull()
            Me(Me.tablesiparis_etiket2.CARUNVANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEVRAKNONull() As Boolean
            Return Me.IsNull(Me.tablesiparis_etiket2.EVRAKNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEVRAKNONull()
            Me(Me.tablesiparis_etiket2.EVRAKNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsParcaNull() As Boolean
            Return Me.IsNull(Me.tablesiparis_etiket2.ParcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetParcaNull()
            Me(Me.tablesiparis_etiket2.ParcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIRANONull() As Boolean
            Return Me.IsNull(Me.tablesiparis_etiket2.SIRANOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIRANONull()
            Me(Me.tablesiparis_etiket2.SIRANOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKaliteNull() As Boolean
            Return Me.IsNull(Me.tablesiparis_etiket2.KaliteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKaliteNull()
            Me(Me.tablesiparis_etiket2.KaliteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAdetNull() As Boolean
            Return Me.IsNull(Me.tablesiparis_etiket2.AdetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAdetNull()
            Me(Me.tablesiparis_etiket2.AdetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKalinlikNull() As Boolean
            Return Me.IsNull(Me.tablesiparis_etiket2.KalinlikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKalinlikNull()
            Me(Me.tablesiparis_etiket2.KalinlikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstermintarNull() As Boolean
            Return Me.IsNull(Me.tablesiparis_etiket2.termintarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettermintarNull()
            Me(Me.tablesiparis_etiket2.termintarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class satinalma_siparisiRow
        Inherits Global.System.Data.DataRow
        
        Private tablesatinalma_siparisi As satinalma_siparisiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesatinalma_siparisi = CType(Me.Table,satinalma_siparisiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISCARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISCARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISCARKOD' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISCARKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISCARUNVAN() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISCARUNVANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISCARUNVAN' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISCARUNVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISADRES1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISADRES1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISADRES1' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISADRES1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISADRIL() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISADRILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISADRIL' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISADRILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISADRILCE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISADRILCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISADRILCE' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISADRILCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISVADETAR() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISVADETARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISVADETAR' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISVADETARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISTERMINTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISTERMINTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISTERMINTAR' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISTERMINTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISTAR' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISEVRAKNO1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISEVRAKNO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISEVRAKNO1' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISEVRAKNO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISEVRAKNO2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISEVRAKNO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISEVRAKNO2' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISEVRAKNO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISEVRAKNO3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISEVRAKNO3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISEVRAKNO3' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISEVRAKNO3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPHARSTKKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPHARSTKKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPHARSTKKOD' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPHARSTKKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISMALTOP() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISMALTOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISMALTOP' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISMALTOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISGENTOPLAM() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISGENTOPLAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISGENTOPLAM' in table 'satinalma_siparisi' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISGENTOPLAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPHARTUTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPHARTUTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPHARTUTAR' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPHARTUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPHARFIYAT() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPHARFIYATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPHARFIYAT' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPHARFIYATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPHARMIKTAR2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPHARMIKTAR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPHARMIKTAR2' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPHARMIKTAR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPHARMIKTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPHARMIKTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPHARMIKTAR' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPHARMIKTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPHARSTKCINS() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPHARSTKCINSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPHARSTKCINS' in table 'satinalma_siparisi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPHARSTKCINSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISKDVMATRAHI() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISKDVMATRAHIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISKDVMATRAHI' in table 'satinalma_siparisi' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISKDVMATRAHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SIPFISKDVTUTARI() As String
            Get
                Try 
                    Return CType(Me(Me.tablesatinalma_siparisi.SIPFISKDVTUTARIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIPFISKDVTUTARI' in table 'satinalma_siparisi' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesatinalma_siparisi.SIPFISKDVTUTARIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
