Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class teklifDataTable
        Inherits Global.System.Data.TypedTableBase(Of teklifRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTEKHARGENISLIK = MyBase.Columns("TEKHARGENISLIK")
            Me.columnTEKHARBOY = MyBase.Columns("TEKHARBOY")
            Me.columnTEKHARKALINLIK = MyBase.Columns("TEKHARKALINLIK")
            Me.columnTEKHARKALITE = MyBase.Columns("TEKHARKALITE")
            Me.columnTEKHARURETICI = MyBase.Columns("TEKHARURETICI")
            Me.columnTEKHARTERMINTAR = MyBase.Columns("TEKHARTERMINTAR")
            Me.columnTEKHARTUTAR = MyBase.Columns("TEKHARTUTAR")
            Me.columnTEKHARFIYAT = MyBase.Columns("TEKHARFIYAT")
            Me.columnTEKHARMIKTAR = MyBase.Columns("TEKHARMIKTAR")
            Me.columnTEKHARMIKTAR2 = MyBase.Columns("TEKHARMIKTAR2")
            Me.columnTEKHARSIRANO = MyBase.Columns("TEKHARSIRANO")
            Me.columnTEKFISUNVAN = MyBase.Columns("TEKFISUNVAN")
            Me.columnTEKFISCARYETKILI = MyBase.Columns("TEKFISCARYETKILI")
            Me.columnTEKFISGECERLILIKSURESI = MyBase.Columns("TEKFISGECERLILIKSURESI")
            Me.columnTEKFISTAR = MyBase.Columns("TEKFISTAR")
            Me.columnTEKFISEVRAKNO2 = MyBase.Columns("TEKFISEVRAKNO2")
            Me.columnTEKFISODEMETIPI = MyBase.Columns("TEKFISODEMETIPI")
            Me.columnTEKFISVADETAR = MyBase.Columns("TEKFISVADETAR")
            Me.columnTEKFISTESLIMATTIPI = MyBase.Columns("TEKFISTESLIMATTIPI")
            Me.columnTEKFISTOPTUTAR = MyBase.Columns("TEKFISTOPTUTAR")
            Me.columnTEKFISTOPKDV = MyBase.Columns("TEKFISTOPKDV")
            Me.columnTEKFISGENTOPLAM = MyBase.Columns("TEKFISGENTOPLAM")
            Me.columnTEKHARMIKTAR3 = MyBase.Columns("TEKHARMIKTAR3")
            Me.columnTEKHARISLEM = MyBase.Columns("TEKHARISLEM")
            Me.columnTEKHARCARPAN = MyBase.Columns("TEKHARCARPAN")
            Me.columnTEKHARHAMFIY = MyBase.Columns("TEKHARHAMFIY")
            Me.columnTEKHARPLZFIY = MyBase.Columns("TEKHARPLZFIY")
            Me.columnTEKHARBKFIY = MyBase.Columns("TEKHARBKFIY")
            Me.columnTEKHARFIREFIY = MyBase.Columns("TEKHARFIREFIY")
            Me.columnTEKHARTUTAR2 = MyBase.Columns("TEKHARTUTAR2")
            Me.columnTEKHARLZRFIYAT = MyBase.Columns("TEKHARLZRFIYAT")
            Me.columnTEKHARFIRELIFIY = MyBase.Columns("TEKHARFIRELIFIY")
            Me.columnTEKHARSTKCINS = MyBase.Columns("TEKHARSTKCINS")
            Me.columnTEKFISTOPTUTAR2 = MyBase.Columns("TEKFISTOPTUTAR2")
            Me.columnTEKFISTOPKDV2 = MyBase.Columns("TEKFISTOPKDV2")
            Me.columnTEKFISGENTOPLAM2 = MyBase.Columns("TEKFISGENTOPLAM2")
            Me.columnTEKFISFIYTIP = MyBase.Columns("TEKFISFIYTIP")
            Me.columnTEKFISTERMINTAR = MyBase.Columns("TEKFISTERMINTAR")
            Me.columnTEKFISADR = MyBase.Columns("TEKFISADR")
            Me.columnTEKFISDOVKOD = MyBase.Columns("TEKFISDOVKOD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTEKHARGENISLIK = New Global.System.Data.DataColumn("TEKHARGENISLIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARGENISLIK)
            Me.columnTEKHARBOY = New Global.System.Data.DataColumn("TEKHARBOY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARBOY)
            Me.columnTEKHARKALINLIK = New Global.System.Data.DataColumn("TEKHARKALINLIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARKALINLIK)
            Me.columnTEKHARKALITE = New Global.System.Data.DataColumn("TEKHARKALITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARKALITE)
            Me.columnTEKHARURETICI = New Global.System.Data.DataColumn("TEKHARURETICI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARURETICI)
            Me.columnTEKHARTERMINTAR = New Global.System.Data.DataColumn("TEKHARTERMINTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARTERMINTAR)
            Me.columnTEKHARTUTAR = New Global.System.Data.DataColumn("TEKHARTUTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARTUTAR)
            Me.columnTEKHARFIYAT = New Global.System.Data.DataColumn("TEKHARFIYAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARFIYAT)
            Me.columnTEKHARMIKTAR = New Global.System.Data.DataColumn("TEKHARMIKTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARMIKTAR)
            Me.columnTEKHARMIKTAR2 = New Global.System.Data.DataColumn("TEKHARMIKTAR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARMIKTAR2)
            Me.columnTEKHARSIRANO = New Global.System.Data.DataColumn("TEKHARSIRANO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARSIRANO)
            Me.columnTEKFISUNVAN = New Global.System.Data.DataColumn("TEKFISUNVAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISUNVAN)
            Me.columnTEKFISCARYETKILI = New Global.System.Data.DataColumn("TEKFISCARYETKILI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISCARYETKILI)
            Me.columnTEKFISGECERLILIKSURESI = New Global.System.Data.DataColumn("TEKFISGECERLILIKSURESI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISGECERLILIKSURESI)
            Me.columnTEKFISTAR = New Global.System.Data.DataColumn("TEKFISTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISTAR)
            Me.columnTEKFISEVRAKNO2 = New Global.System.Data.DataColumn("TEKFISEVRAKNO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISEVRAKNO2)
            Me.columnTEKFISODEMETIPI = New Global.System.Data.DataColumn("TEKFISODEMETIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISODEMETIPI)
            Me.columnTEKFISVADETAR = New Global.System.Data.DataColumn("TEKFISVADETAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISVADETAR)
            Me.columnTEKFISTESLIMATTIPI = New Global.System.Data.DataColumn("TEKFISTESLIMATTIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISTESLIMATTIPI)
            Me.columnTEKFISTOPTUTAR = New Global.System.Data.DataColumn("TEKFISTOPTUTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISTOPTUTAR)
            Me.columnTEKFISTOPKDV = New Global.System.Data.DataColumn("TEKFISTOPKDV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISTOPKDV)
            Me.columnTEKFISGENTOPLAM = New Global.System.Data.DataColumn("TEKFISGENTOPLAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISGENTOPLAM)
            Me.columnTEKHARMIKTAR3 = New Global.System.Data.DataColumn("TEKHARMIKTAR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARMIKTAR3)
            Me.columnTEKHARISLEM = New Global.System.Data.DataColumn("TEKHARISLEM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARISLEM)
            Me.columnTEKHARCARPAN = New Global.System.Data.DataColumn("TEKHARCARPAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARCARPAN)
            Me.columnTEKHARHAMFIY = New Global.System.Data.DataColumn("TEKHARHAMFIY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARHAMFIY)
            Me.columnTEKHARPLZFIY = New Global.System.Data.DataColumn("TEKHARPLZFIY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARPLZFIY)
            Me.columnTEKHARBKFIY = New Global.System.Data.DataColumn("TEKHARBKFIY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARBKFIY)
            Me.columnTEKHARFIREFIY = New Global.System.Data.DataColumn("TEKHARFIREFIY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARFIREFIY)
            Me.columnTEKHARTUTAR2 = New Global.System.Data.DataColumn("TEKHARTUTAR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARTUTAR2)
            Me.columnTEKHARLZRFIYAT = New Global.System.Data.DataColumn("TEKHARLZRFIYAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARLZRFIYAT)
            Me.columnTEKHARFIRELIFIY = New Global.System.Data.DataColumn("TEKHARFIRELIFIY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARFIRELIFIY)
            Me.columnTEKHARSTKCINS = New Global.System.Data.DataColumn("TEKHARSTKCINS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKHARSTKCINS)
            Me.columnTEKFISTOPTUTAR2 = New Global.System.Data.DataColumn("TEKFISTOPTUTAR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISTOPTUTAR2)
            Me.columnTEKFISTOPKDV2 = New Global.System.Data.DataColumn("TEKFISTOPKDV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISTOPKDV2)
            Me.columnTEKFISGENTOPLAM2 = New Global.System.Data.DataColumn("TEKFISGENTOPLAM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISGENTOPLAM2)
            Me.columnTEKFISFIYTIP = New Global.System.Data.DataColumn("TEKFISFIYTIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISFIYTIP)
            Me.columnTEKFISTERMINTAR = New Global.System.Data.DataColumn("TEKFISTERMINTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISTERMINTAR)
            Me.columnTEKFISADR = New Global.System.Data.DataColumn("TEKFISADR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISADR)
            Me.columnTEKFISDOVKOD = New Global.System.Data.DataColumn("TEKFISDOVKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEKFISDOVKOD)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewteklifRow() As teklifRow
            Return CType(Me.NewRow,teklifRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New teklifRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(teklifRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.teklifRowChangedEvent) Is Nothing) Then
                RaiseEvent teklifRowChanged(Me, New teklifRowChangeEvent(CType(e.Row,teklifRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.teklifRowChangingEvent) Is Nothing) Then
                RaiseEvent teklifRowChanging(Me, New teklifRowChangeEvent(CType(e.Row,teklifRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.teklifRowDeletedEvent) Is Nothing) Then
                RaiseEvent teklifRowDeleted(Me, New teklifRowChangeEvent(CType(e.Row,teklifRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.teklifRowDeletingEvent) Is Nothing) Then
                RaiseEvent teklifRowDeleting(Me, New teklifRowChangeEvent(CType(e.Row,teklifRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveteklifRow(ByVal row As teklifRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "teklifDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class siparis_etiket2DataTable
        Inherits Global.System.Data.TypedTableBase(Of siparis_etiket2Row)
        
        Private columnCARUNVAN As Global.System.Data.DataColumn
        
        Private columnEVRAKNO As Global.System.Data.DataColumn
        
        Private columnParca As Global.System.Data.DataColumn
        
        Private columnSIRANO As Global.System.Data.DataColumn
        
        Private columnKalite As Global.System.Data.DataColumn
        
        Private columnAdet As Global.System.Data.DataColumn
        
        Private columnKalinlik As Global.System.Data.DataColumn
        
        Private columntermintar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "siparis_etiket2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CARUNVANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARUNVAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EVRAKNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEVRAKNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SIRANOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIRANO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KaliteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKalite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AdetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KalinlikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKalinlik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property termintarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntermintar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As siparis_etiket2Row
            Get
                Return CType(Me.Rows(index),siparis_etiket2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event siparis_etiket2RowChanging As siparis_etiket2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event siparis_etiket2RowChanged As siparis_etiket2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event siparis_etiket2RowDeleting As siparis_etiket2RowChangeEventHandler
        
    End Class
    
End Class
