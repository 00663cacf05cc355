Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class satinalma_siparisiDataTable
        Inherits Global.System.Data.TypedTableBase(Of satinalma_siparisiRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event satinalma_siparisiRowDeleted As satinalma_siparisiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsatinalma_siparisiRow(ByVal row As satinalma_siparisiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsatinalma_siparisiRow( _
                    ByVal SIPFISCARKOD As String,  _
                    ByVal SIPFISCARUNVAN As String,  _
                    ByVal SIPFISADRES1 As String,  _
                    ByVal SIPFISADRIL As String,  _
                    ByVal SIPFISADRILCE As String,  _
                    ByVal SIPFISVADETAR As String,  _
                    ByVal SIPFISTERMINTAR As String,  _
                    ByVal SIPFISTAR As String,  _
                    ByVal SIPFISEVRAKNO1 As String,  _
                    ByVal SIPFISEVRAKNO2 As String,  _
                    ByVal SIPFISEVRAKNO3 As String,  _
                    ByVal SIPHARSTKKOD As String,  _
                    ByVal SIPFISMALTOP As String,  _
                    ByVal SIPFISGENTOPLAM As String,  _
                    ByVal SIPHARTUTAR As String,  _
                    ByVal SIPHARFIYAT As String,  _
                    ByVal SIPHARMIKTAR2 As String,  _
                    ByVal SIPHARMIKTAR As String,  _
                    ByVal SIPHARSTKCINS As String,  _
                    ByVal SIPFISKDVMATRAHI As String,  _
                    ByVal SIPFISKDVTUTARI As String,  _
                    ByVal SIPHARSTKBRM As String) As satinalma_siparisiRow
            Dim rowsatinalma_siparisiRow As satinalma_siparisiRow = CType(Me.NewRow,satinalma_siparisiRow)
            Dim columnValuesArray() As Object = New Object() {SIPFISCARKOD, SIPFISCARUNVAN, SIPFISADRES1, SIPFISADRIL, SIPFISADRILCE, SIPFISVADETAR, SIPFISTERMINTAR, SIPFISTAR, SIPFISEVRAKNO1, SIPFISEVRAKNO2, SIPFISEVRAKNO3, SIPHARSTKKOD, SIPFISMALTOP, SIPFISGENTOPLAM, SIPHARTUTAR, SIPHARFIYAT, SIPHARMIKTAR2, SIPHARMIKTAR, SIPHARSTKCINS, SIPFISKDVMATRAHI, SIPFISKDVTUTARI, SIPHARSTKBRM}
            rowsatinalma_siparisiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsatinalma_siparisiRow)
            Return rowsatinalma_siparisiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As satinalma_siparisiDataTable = CType(MyBase.Clone,satinalma_siparisiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New satinalma_siparisiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSIPFISCARKOD = MyBase.Columns("SIPFISCARKOD")
            Me.columnSIPFISCARUNVAN = MyBase.Columns("SIPFISCARUNVAN")
            Me.columnSIPFISADRES1 = MyBase.Columns("SIPFISADRES1")
            Me.columnSIPFISADRIL = MyBase.Columns("SIPFISADRIL")
            Me.columnSIPFISADRILCE = MyBase.Columns("SIPFISADRILCE")
            Me.columnSIPFISVADETAR = MyBase.Columns("SIPFISVADETAR")
            Me.columnSIPFISTERMINTAR = MyBase.Columns("SIPFISTERMINTAR")
            Me.columnSIPFISTAR = MyBase.Columns("SIPFISTAR")
            Me.columnSIPFISEVRAKNO1 = MyBase.Columns("SIPFISEVRAKNO1")
            Me.columnSIPFISEVRAKNO2 = MyBase.Columns("SIPFISEVRAKNO2")
            Me.columnSIPFISEVRAKNO3 = MyBase.Columns("SIPFISEVRAKNO3")
            Me.columnSIPHARSTKKOD = MyBase.Columns("SIPHARSTKKOD")
            Me.columnSIPFISMALTOP = MyBase.Columns("SIPFISMALTOP")
            Me.columnSIPFISGENTOPLAM = MyBase.Columns("SIPFISGENTOPLAM")
            Me.columnSIPHARTUTAR = MyBase.Columns("SIPHARTUTAR")
            Me.columnSIPHARFIYAT = MyBase.Columns("SIPHARFIYAT")
            Me.columnSIPHARMIKTAR2 = MyBase.Columns("SIPHARMIKTAR2")
            Me.columnSIPHARMIKTAR = MyBase.Columns("SIPHARMIKTAR")
            Me.columnSIPHARSTKCINS = MyBase.Columns("SIPHARSTKCINS")
            Me.columnSIPFISKDVMATRAHI = MyBase.Columns("SIPFISKDVMATRAHI")
            Me.columnSIPFISKDVTUTARI = MyBase.Columns("SIPFISKDVTUTARI")
            Me.columnSIPHARSTKBRM = MyBase.Columns("SIPHARSTKBRM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSIPFISCARKOD = New Global.System.Data.DataColumn("SIPFISCARKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISCARKOD)
            Me.columnSIPFISCARUNVAN = New Global.System.Data.DataColumn("SIPFISCARUNVAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISCARUNVAN)
            Me.columnSIPFISADRES1 = New Global.System.Data.DataColumn("SIPFISADRES1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISADRES1)
            Me.columnSIPFISADRIL = New Global.System.Data.DataColumn("SIPFISADRIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISADRIL)
            Me.columnSIPFISADRILCE = New Global.System.Data.DataColumn("SIPFISADRILCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISADRILCE)
            Me.columnSIPFISVADETAR = New Global.System.Data.DataColumn("SIPFISVADETAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISVADETAR)
            Me.columnSIPFISTERMINTAR = New Global.System.Data.DataColumn("SIPFISTERMINTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISTERMINTAR)
            Me.columnSIPFISTAR = New Global.System.Data.DataColumn("SIPFISTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISTAR)
            Me.columnSIPFISEVRAKNO1 = New Global.System.Data.DataColumn("SIPFISEVRAKNO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISEVRAKNO1)
            Me.columnSIPFISEVRAKNO2 = New Global.System.Data.DataColumn("SIPFISEVRAKNO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISEVRAKNO2)
            Me.columnSIPFISEVRAKNO3 = New Global.System.Data.DataColumn("SIPFISEVRAKNO3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISEVRAKNO3)
            Me.columnSIPHARSTKKOD = New Global.System.Data.DataColumn("SIPHARSTKKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPHARSTKKOD)
            Me.columnSIPFISMALTOP = New Global.System.Data.DataColumn("SIPFISMALTOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISMALTOP)
            Me.columnSIPFISGENTOPLAM = New Global.System.Data.DataColumn("SIPFISGENTOPLAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISGENTOPLAM)
            Me.columnSIPHARTUTAR = New Global.System.Data.DataColumn("SIPHARTUTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPHARTUTAR)
            Me.columnSIPHARFIYAT = New Global.System.Data.DataColumn("SIPHARFIYAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPHARFIYAT)
            Me.columnSIPHARMIKTAR2 = New Global.System.Data.DataColumn("SIPHARMIKTAR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPHARMIKTAR2)
            Me.columnSIPHARMIKTAR = New Global.System.Data.DataColumn("SIPHARMIKTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPHARMIKTAR)
            Me.columnSIPHARSTKCINS = New Global.System.Data.DataColumn("SIPHARSTKCINS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPHARSTKCINS)
            Me.columnSIPFISKDVMATRAHI = New Global.System.Data.DataColumn("SIPFISKDVMATRAHI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISKDVMATRAHI)
            Me.columnSIPFISKDVTUTARI = New Global.System.Data.DataColumn("SIPFISKDVTUTARI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPFISKDVTUTARI)
            Me.columnSIPHARSTKBRM = New Global.System.Data.DataColumn("SIPHARSTKBRM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIPHARSTKBRM)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsatinalma_siparisiRow() As satinalma_siparisiRow
            Return CType(Me.NewRow,satinalma_siparisiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New satinalma_siparisiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(satinalma_siparisiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent satinalma_siparisiRowChanged(Me, New satinalma_siparisiRowChangeEvent(CType(e.Row,satinalma_siparisiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent satinalma_siparisiRowChanging(Me, New satinalma_siparisiRowChangeEvent(CType(e.Row,satinalma_siparisiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent satinalma_siparisiRowDeleted(Me, New satinalma_siparisiRowChangeEvent(CType(e.Row,satinalma_siparisiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent satinalma_siparisiRowDeleting(Me, New satinalma_siparisiRowChangeEvent(CType(e.Row,satinalma_siparisiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesatinalma_siparisiRow(ByVal row As satinalma_siparisiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim _any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            _any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            _any1.MinOccurs = New Decimal(0)
            _any1.MaxOccurs = Decimal.MaxValue
            _any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(_any1)
            Dim _any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            _any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            _any2.MinOccurs = New Decimal(1)
            _any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(_any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "satinalma_siparisiDataTable"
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
    Partial Public Class BaBsDataTable
        Inherits Global.System.Data.TypedTableBase(Of BaBsRow)
        
        Private columnFATFISCARKOD As Global.System.Data.DataColumn
        
        Private columnFATFISCARUNVAN As Global.System.Data.DataColumn
        
        Private columnCARVERDAIRE As Global.System.Data.DataColumn
        
        Private columnADRTEL1 As Global.System.Data.DataColumn
        
        Private columnADRFAX1 As Global.System.Data.DataColumn
        
        Private columnADREMAIL1 As Global.System.Data.DataColumn
        
        Private columnFATFISEVRAKNO1 As Global.System.Data.DataColumn
        
        Private columnFATFISKDVMATRAHI As Global.System.Data.DataColumn
        
        Private columnTOPLAM As Global.System.Data.DataColumn
        
        Private columnTARIH As Global.System.Data.DataColumn
        
        Private columnSIRKETADI As Global.System.Data.DataColumn
        
        Private columnSIRKETVERGINO As Global.System.Data.DataColumn
        
        Private columnSIRKETTEL As Global.System.Data.DataColumn
        
        Private columnSIRKETFAX As Global.System.Data.DataColumn
        
        Private columnSIRKETWEB As Global.System.Data.DataColumn
        
        Private columnSIRKETMAIL As Global.System.Data.DataColumn
        
        Private columnDONEM As Global.System.Data.DataColumn
        
        Private columnTIPI As Global.System.Data.DataColumn
        
        Private columnSIRKETADRESI As Global.System.Data.DataColumn
        
        Private columnSIRKET As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BaBs"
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
        Public ReadOnly Property FATFISCARKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFATFISCARKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FATFISCARUNVANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFATFISCARUNVAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CARVERDAIREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARVERDAIRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADRTEL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRTEL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADRFAX1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRFAX1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADREMAIL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADREMAIL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FATFISEVRAKNO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFATFISEVRAKNO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FATFISKDVMATRAHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFATFISKDVMATRAHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOPLAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOPLAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TARIHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SIRKETADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIRKETADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SIRKETVERGINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIRKETVERGINO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SIRKETTELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIRKETTEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SIRKETFAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIRKETFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SIRKETWEBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIRKETWEB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SIRKETMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIRKETMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DONEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDONEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SIRKETADRESIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIRKETADRESI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SIRKETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIRKET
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BaBsRow
            Get
                Return CType(Me.Rows(index),BaBsRow)
            End Get
        End Property
        
    End Class
    
End Class
