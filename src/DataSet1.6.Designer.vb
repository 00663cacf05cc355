Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BaBsDataTable
        Inherits Global.System.Data.TypedTableBase(Of BaBsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BaBsRowChanging As BaBsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BaBsRowChanged As BaBsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BaBsRowDeleting As BaBsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BaBsRowDeleted As BaBsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBaBsRow(ByVal row As BaBsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBaBsRow(ByVal FATFISCARKOD As String, ByVal FATFISCARUNVAN As String, ByVal CARVERDAIRE As String, ByVal ADRTEL1 As String, ByVal ADRFAX1 As String, ByVal ADREMAIL1 As String, ByVal FATFISEVRAKNO1 As String, ByVal FATFISKDVMATRAHI As String, ByVal TOPLAM As String, ByVal TARIH As String, ByVal SIRKETADI As String, ByVal SIRKETVERGINO As String, ByVal SIRKETTEL As String, ByVal SIRKETFAX As String, ByVal SIRKETWEB As String, ByVal SIRKETMAIL As String, ByVal DONEM As String, ByVal TIPI As String, ByVal SIRKETADRESI As String, ByVal SIRKET As String) As BaBsRow
            Dim rowBaBsRow As BaBsRow = CType(Me.NewRow,BaBsRow)
            Dim columnValuesArray() As Object = New Object() {FATFISCARKOD, FATFISCARUNVAN, CARVERDAIRE, ADRTEL1, ADRFAX1, ADREMAIL1, FATFISEVRAKNO1, FATFISKDVMATRAHI, TOPLAM, TARIH, SIRKETADI, SIRKETVERGINO, SIRKETTEL, SIRKETFAX, SIRKETWEB, SIRKETMAIL, DONEM, TIPI, SIRKETADRESI, SIRKET}
            rowBaBsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBaBsRow)
            Return rowBaBsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BaBsDataTable = CType(MyBase.Clone,BaBsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BaBsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFATFISCARKOD = MyBase.Columns("FATFISCARKOD")
            Me.columnFATFISCARUNVAN = MyBase.Columns("FATFISCARUNVAN")
            Me.columnCARVERDAIRE = MyBase.Columns("CARVERDAIRE")
            Me.columnADRTEL1 = MyBase.Columns("ADRTEL1")
            Me.columnADRFAX1 = MyBase.Columns("ADRFAX1")
            Me.columnADREMAIL1 = MyBase.Columns("ADREMAIL1")
            Me.columnFATFISEVRAKNO1 = MyBase.Columns("FATFISEVRAKNO1")
            Me.columnFATFISKDVMATRAHI = MyBase.Columns("FATFISKDVMATRAHI")
            Me.columnTOPLAM = MyBase.Columns("TOPLAM")
            Me.columnTARIH = MyBase.Columns("TARIH")
            Me.columnSIRKETADI = MyBase.Columns("SIRKETADI")
            Me.columnSIRKETVERGINO = MyBase.Columns("SIRKETVERGINO")
            Me.columnSIRKETTEL = MyBase.Columns("SIRKETTEL")
            Me.columnSIRKETFAX = MyBase.Columns("SIRKETFAX")
            Me.columnSIRKETWEB = MyBase.Columns("SIRKETWEB")
            Me.columnSIRKETMAIL = MyBase.Columns("SIRKETMAIL")
            Me.columnDONEM = MyBase.Columns("DONEM")
            Me.columnTIPI = MyBase.Columns("TIPI")
            Me.columnSIRKETADRESI = MyBase.Columns("SIRKETADRESI")
            Me.columnSIRKET = MyBase.Columns("SIRKET")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFATFISCARKOD = New Global.System.Data.DataColumn("FATFISCARKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFATFISCARKOD)
            Me.columnFATFISCARUNVAN = New Global.System.Data.DataColumn("FATFISCARUNVAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFATFISCARUNVAN)
            Me.columnCARVERDAIRE = New Global.System.Data.DataColumn("CARVERDAIRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARVERDAIRE)
            Me.columnADRTEL1 = New Global.System.Data.DataColumn("ADRTEL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRTEL1)
            Me.columnADRFAX1 = New Global.System.Data.DataColumn("ADRFAX1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRFAX1)
            Me.columnADREMAIL1 = New Global.System.Data.DataColumn("ADREMAIL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADREMAIL1)
            Me.columnFATFISEVRAKNO1 = New Global.System.Data.DataColumn("FATFISEVRAKNO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFATFISEVRAKNO1)
            Me.columnFATFISKDVMATRAHI = New Global.System.Data.DataColumn("FATFISKDVMATRAHI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFATFISKDVMATRAHI)
            Me.columnTOPLAM = New Global.System.Data.DataColumn("TOPLAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOPLAM)
            Me.columnTARIH = New Global.System.Data.DataColumn("TARIH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIH)
            Me.columnSIRKETADI = New Global.System.Data.DataColumn("SIRKETADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIRKETADI)
            Me.columnSIRKETVERGINO = New Global.System.Data.DataColumn("SIRKETVERGINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIRKETVERGINO)
            Me.columnSIRKETTEL = New Global.System.Data.DataColumn("SIRKETTEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIRKETTEL)
            Me.columnSIRKETFAX = New Global.System.Data.DataColumn("SIRKETFAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIRKETFAX)
            Me.columnSIRKETWEB = New Global.System.Data.DataColumn("SIRKETWEB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIRKETWEB)
            Me.columnSIRKETMAIL = New Global.System.Data.DataColumn("SIRKETMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIRKETMAIL)
            Me.columnDONEM = New Global.System.Data.DataColumn("DONEM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDONEM)
            Me.columnTIPI = New Global.System.Data.DataColumn("TIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPI)
            Me.columnSIRKETADRESI = New Global.System.Data.DataColumn("SIRKETADRESI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIRKETADRESI)
            Me.columnSIRKET = New Global.System.Data.DataColumn("SIRKET", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIRKET)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBaBsRow() As BaBsRow
            Return CType(Me.NewRow,BaBsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BaBsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BaBsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BaBsRowChangedEvent) Is Nothing) Then
                RaiseEvent BaBsRowChanged(Me, New BaBsRowChangeEvent(CType(e.Row,BaBsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BaBsRowChangingEvent) Is Nothing) Then
                RaiseEvent BaBsRowChanging(Me, New BaBsRowChangeEvent(CType(e.Row,BaBsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BaBsRowDeletedEvent) Is Nothing) Then
                RaiseEvent BaBsRowDeleted(Me, New BaBsRowChangeEvent(CType(e.Row,BaBsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BaBsRowDeletingEvent) Is Nothing) Then
                RaiseEvent BaBsRowDeleting(Me, New BaBsRowChangeEvent(CType(e.Row,BaBsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBaBsRow(ByVal row As BaBsRow)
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
            attribute2.FixedValue = "BaBsDataTable"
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
    Partial Public Class satinalma_teklifiDataTable
        Inherits Global.System.Data.TypedTableBase(Of satinalma_teklifiRow)
        
        Private columnSATTEKHARREFNO As Global.System.Data.DataColumn
        
        Private columnSATTEKHARTAR As Global.System.Data.DataColumn
        
        Private columnSATTEKHARODEMESEKLI As Global.System.Data.DataColumn
        
        Private columnSATTEKHAREVRAKNO As Global.System.Data.DataColumn
        
        Private columnSATTEKHARVADETAR As Global.System.Data.DataColumn
        
        Private columnSATTEKHARTESLIMAT As Global.System.Data.DataColumn
        
        Private columnSATTEKHARSIRANO As Global.System.Data.DataColumn
        
        Private columnSATTEKHARSTKKOD As Global.System.Data.DataColumn
        
        Private columnSATTEKHARSTKCINS As Global.System.Data.DataColumn
        
        Private columnSATTEKHARKALITE As Global.System.Data.DataColumn
        
        Private columnSATTEKHARMARKA As Global.System.Data.DataColumn
        
        Private columnSATTEKHARMEKANIK As Global.System.Data.DataColumn
        
        Private columnSATTEKHAROZKUTLE As Global.System.Data.DataColumn
        
        Private columnSATTEKHAREN As Global.System.Data.DataColumn
        
        Private columnSATTEKHARBOY As Global.System.Data.DataColumn
        
        Private columnSATTEKHARKALINLIK As Global.System.Data.DataColumn
        
        Private columnSATTEKHARMIKTAR As Global.System.Data.DataColumn
        
        Private columnSATTEKHARMIKTAR2 As Global.System.Data.DataColumn
        
        Private columnSATTEKHARMIKTAR3 As Global.System.Data.DataColumn
        
        Private columnSATTEKHARTALEPNO As Global.System.Data.DataColumn
        
        Private columnSATTEKHARTAKIPNO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "satinalma_teklifi"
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
        Public ReadOnly Property SATTEKHARREFNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARREFNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARODEMESEKLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARODEMESEKLI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHAREVRAKNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHAREVRAKNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARVADETARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARVADETAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARTESLIMATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARTESLIMAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARSIRANOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARSIRANO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARSTKKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARSTKKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARSTKCINSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARSTKCINS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARKALITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARKALITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARMARKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARMARKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARMEKANIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARMEKANIK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHAROZKUTLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHAROZKUTLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHAREN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARBOYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARBOY
            End Get
        End Property
        
    End Class
    
End Class
