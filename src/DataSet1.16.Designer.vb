Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class teklifRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARBOY() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARBOYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARBOY' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARBOYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARKALINLIK() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARKALINLIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARKALINLIK' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARKALINLIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARKALITE() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARKALITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARKALITE' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARKALITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARURETICI() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARURETICIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARURETICI' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARURETICIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARTERMINTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARTERMINTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARTERMINTAR' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARTERMINTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARTUTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARTUTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARTUTAR' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARTUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARFIYAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARFIYATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARFIYAT' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARFIYATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARMIKTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARMIKTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARMIKTAR' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARMIKTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARMIKTAR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARMIKTAR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARMIKTAR2' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARMIKTAR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARSIRANO() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARSIRANOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARSIRANO' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARSIRANOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISUNVAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISUNVANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISUNVAN' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISUNVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISCARYETKILI() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISCARYETKILIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISCARYETKILI' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISCARYETKILIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISGECERLILIKSURESI() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISGECERLILIKSURESIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISGECERLILIKSURESI' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISGECERLILIKSURESIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISTAR' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISEVRAKNO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISEVRAKNO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISEVRAKNO2' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISEVRAKNO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISODEMETIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISODEMETIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISODEMETIPI' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISODEMETIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISVADETAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISVADETARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISVADETAR' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISVADETARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISTESLIMATTIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISTESLIMATTIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISTESLIMATTIPI' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISTESLIMATTIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISTOPTUTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISTOPTUTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISTOPTUTAR' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISTOPTUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISTOPKDV() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISTOPKDVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISTOPKDV' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISTOPKDVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISGENTOPLAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISGENTOPLAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISGENTOPLAM' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISGENTOPLAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARMIKTAR3() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARMIKTAR3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARMIKTAR3' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARMIKTAR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARISLEM() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARISLEMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARISLEM' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARISLEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARCARPAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARCARPANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARCARPAN' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARCARPANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARHAMFIY() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARHAMFIYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARHAMFIY' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARHAMFIYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARPLZFIY() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARPLZFIYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARPLZFIY' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARPLZFIYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARBKFIY() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARBKFIYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARBKFIY' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARBKFIYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARFIREFIY() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARFIREFIYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARFIREFIY' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARFIREFIYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARTUTAR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARTUTAR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARTUTAR2' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARTUTAR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARLZRFIYAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARLZRFIYATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARLZRFIYAT' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARLZRFIYATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARFIRELIFIY() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARFIRELIFIYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARFIRELIFIY' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARFIRELIFIYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARSTKCINS() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARSTKCINSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARSTKCINS' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARSTKCINSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISTOPTUTAR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISTOPTUTAR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISTOPTUTAR2' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISTOPTUTAR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISTOPKDV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISTOPKDV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISTOPKDV2' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISTOPKDV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISGENTOPLAM2() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISGENTOPLAM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISGENTOPLAM2' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISGENTOPLAM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISFIYTIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISFIYTIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISFIYTIP' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISFIYTIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKFISTERMINTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKFISTERMINTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKFISTERMINTAR' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKFISTERMINTARColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
