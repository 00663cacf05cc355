Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SatinAlmaFiyatDataTable
        Inherits Global.System.Data.TypedTableBase(Of SatinAlmaFiyatRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SatinAlmaFiyatRowChanging As SatinAlmaFiyatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SatinAlmaFiyatRowChanged As SatinAlmaFiyatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SatinAlmaFiyatRowDeleting As SatinAlmaFiyatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SatinAlmaFiyatRowDeleted As SatinAlmaFiyatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSatinAlmaFiyatRow(ByVal row As SatinAlmaFiyatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSatinAlmaFiyatRow( _
                    ByVal FIYHARREF As String,  _
                    ByVal FIYHARSIPFLAG As Boolean,  _
                    ByVal FIYHARKODTIP As String,  _
                    ByVal FIYHARCARKOD As String,  _
                    ByVal FIYHARCARUNVAN As String,  _
                    ByVal FIYHARFIYAT As Decimal,  _
                    ByVal FIYHARTUTAR As Decimal,  _
                    ByVal FIYHARDOVKOD As String,  _
                    ByVal FIYHARDOVKUR As Decimal,  _
                    ByVal FIYHARACIKLAMA As String,  _
                    ByVal FIYHARVADETAR As Date,  _
                    ByVal FIYHARTERMINTAR As Date,  _
                    ByVal FIYHARVADEGUN As Integer,  _
                    ByVal FIYHARODEMESEKLI As String,  _
                    ByVal FIYHARTESLIMATSEKLI As String,  _
                    ByVal SATFIYSTKKOD As String,  _
                    ByVal SATFIYSTKCINS As String,  _
                    ByVal SATFIYMIKTAR As Decimal) As SatinAlmaFiyatRow
            Dim rowSatinAlmaFiyatRow As SatinAlmaFiyatRow = CType(Me.NewRow,SatinAlmaFiyatRow)
            Dim columnValuesArray() As Object = New Object() {FIYHARREF, FIYHARSIPFLAG, FIYHARKODTIP, FIYHARCARKOD, FIYHARCARUNVAN, FIYHARFIYAT, FIYHARTUTAR, FIYHARDOVKOD, FIYHARDOVKUR, FIYHARACIKLAMA, FIYHARVADETAR, FIYHARTERMINTAR, FIYHARVADEGUN, FIYHARODEMESEKLI, FIYHARTESLIMATSEKLI, SATFIYSTKKOD, SATFIYSTKCINS, SATFIYMIKTAR}
            rowSatinAlmaFiyatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSatinAlmaFiyatRow)
            Return rowSatinAlmaFiyatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SatinAlmaFiyatDataTable = CType(MyBase.Clone,SatinAlmaFiyatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SatinAlmaFiyatDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFIYHARREF = MyBase.Columns("FIYHARREF")
            Me.columnFIYHARSIPFLAG = MyBase.Columns("FIYHARSIPFLAG")
            Me.columnFIYHARKODTIP = MyBase.Columns("FIYHARKODTIP")
            Me.columnFIYHARCARKOD = MyBase.Columns("FIYHARCARKOD")
            Me.columnFIYHARCARUNVAN = MyBase.Columns("FIYHARCARUNVAN")
            Me.columnFIYHARFIYAT = MyBase.Columns("FIYHARFIYAT")
            Me.columnFIYHARTUTAR = MyBase.Columns("FIYHARTUTAR")
            Me.columnFIYHARDOVKOD = MyBase.Columns("FIYHARDOVKOD")
            Me.columnFIYHARDOVKUR = MyBase.Columns("FIYHARDOVKUR")
            Me.columnFIYHARACIKLAMA = MyBase.Columns("FIYHARACIKLAMA")
            Me.columnFIYHARVADETAR = MyBase.Columns("FIYHARVADETAR")
            Me.columnFIYHARTERMINTAR = MyBase.Columns("FIYHARTERMINTAR")
            Me.columnFIYHARVADEGUN = MyBase.Columns("FIYHARVADEGUN")
            Me.columnFIYHARODEMESEKLI = MyBase.Columns("FIYHARODEMESEKLI")
            Me.columnFIYHARTESLIMATSEKLI = MyBase.Columns("FIYHARTESLIMATSEKLI")
            Me.columnSATFIYSTKKOD = MyBase.Columns("SATFIYSTKKOD")
            Me.columnSATFIYSTKCINS = MyBase.Columns("SATFIYSTKCINS")
            Me.columnSATFIYMIKTAR = MyBase.Columns("SATFIYMIKTAR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFIYHARREF = New Global.System.Data.DataColumn("FIYHARREF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARREF)
            Me.columnFIYHARSIPFLAG = New Global.System.Data.DataColumn("FIYHARSIPFLAG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARSIPFLAG)
            Me.columnFIYHARKODTIP = New Global.System.Data.DataColumn("FIYHARKODTIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARKODTIP)
            Me.columnFIYHARCARKOD = New Global.System.Data.DataColumn("FIYHARCARKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARCARKOD)
            Me.columnFIYHARCARUNVAN = New Global.System.Data.DataColumn("FIYHARCARUNVAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARCARUNVAN)
            Me.columnFIYHARFIYAT = New Global.System.Data.DataColumn("FIYHARFIYAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARFIYAT)
            Me.columnFIYHARTUTAR = New Global.System.Data.DataColumn("FIYHARTUTAR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARTUTAR)
            Me.columnFIYHARDOVKOD = New Global.System.Data.DataColumn("FIYHARDOVKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARDOVKOD)
            Me.columnFIYHARDOVKUR = New Global.System.Data.DataColumn("FIYHARDOVKUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARDOVKUR)
            Me.columnFIYHARACIKLAMA = New Global.System.Data.DataColumn("FIYHARACIKLAMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARACIKLAMA)
            Me.columnFIYHARVADETAR = New Global.System.Data.DataColumn("FIYHARVADETAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARVADETAR)
            Me.columnFIYHARTERMINTAR = New Global.System.Data.DataColumn("FIYHARTERMINTAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARTERMINTAR)
            Me.columnFIYHARVADEGUN = New Global.System.Data.DataColumn("FIYHARVADEGUN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARVADEGUN)
            Me.columnFIYHARODEMESEKLI = New Global.System.Data.DataColumn("FIYHARODEMESEKLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARODEMESEKLI)
            Me.columnFIYHARTESLIMATSEKLI = New Global.System.Data.DataColumn("FIYHARTESLIMATSEKLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYHARTESLIMATSEKLI)
            Me.columnSATFIYSTKKOD = New Global.System.Data.DataColumn("SATFIYSTKKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATFIYSTKKOD)
            Me.columnSATFIYSTKCINS = New Global.System.Data.DataColumn("SATFIYSTKCINS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATFIYSTKCINS)
            Me.columnSATFIYMIKTAR = New Global.System.Data.DataColumn("SATFIYMIKTAR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATFIYMIKTAR)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSatinAlmaFiyatRow() As SatinAlmaFiyatRow
            Return CType(Me.NewRow,SatinAlmaFiyatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SatinAlmaFiyatRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SatinAlmaFiyatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SatinAlmaFiyatRowChangedEvent) Is Nothing) Then
                RaiseEvent SatinAlmaFiyatRowChanged(Me, New SatinAlmaFiyatRowChangeEvent(CType(e.Row,SatinAlmaFiyatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SatinAlmaFiyatRowChangingEvent) Is Nothing) Then
                RaiseEvent SatinAlmaFiyatRowChanging(Me, New SatinAlmaFiyatRowChangeEvent(CType(e.Row,SatinAlmaFiyatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SatinAlmaFiyatRowDeletedEvent) Is Nothing) Then
                RaiseEvent SatinAlmaFiyatRowDeleted(Me, New SatinAlmaFiyatRowChangeEvent(CType(e.Row,SatinAlmaFiyatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SatinAlmaFiyatRowDeletingEvent) Is Nothing) Then
                RaiseEvent SatinAlmaFiyatRowDeleting(Me, New SatinAlmaFiyatRowChangeEvent(CType(e.Row,SatinAlmaFiyatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSatinAlmaFiyatRow(ByVal row As SatinAlmaFiyatRow)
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
            attribute2.FixedValue = "SatinAlmaFiyatDataTable"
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
    Partial Public Class SATTALEPDataTable
        Inherits Global.System.Data.TypedTableBase(Of SATTALEPRow)
        
        Private columnTALNO As Global.System.Data.DataColumn
        
        Private columnTALTAR As Global.System.Data.DataColumn
        
        Private columnTALTALEPTAR As Global.System.Data.DataColumn
        
        Private columnTALTALEPEDEN As Global.System.Data.DataColumn
        
        Private columnTALBIRIMAMIRI As Global.System.Data.DataColumn
        
        Private columnTALKODTIP As Global.System.Data.DataColumn
        
        Private columnTALSTKKOD As Global.System.Data.DataColumn
        
        Private columnTALSTKCINS As Global.System.Data.DataColumn
        
        Private columnTALMIKTAR As Global.System.Data.DataColumn
        
        Private columnTALSTKBRM As Global.System.Data.DataColumn
        
        Private columnTALDEPO As Global.System.Data.DataColumn
        
        Private columnTALCARKOD As Global.System.Data.DataColumn
        
        Private columnTALCARUNVAN As Global.System.Data.DataColumn
        
        Private columnTALACIKLAMA As Global.System.Data.DataColumn
        
        Private columnTALEBT0 As Global.System.Data.DataColumn
        
        Private columnTALEBT1 As Global.System.Data.DataColumn
        
        Private columnTALEBT2 As Global.System.Data.DataColumn
        
        Private columnTALEBT3 As Global.System.Data.DataColumn
        
        Private columnTALTOPBRMAGR As Global.System.Data.DataColumn
        
        Private columnTALTOPAGR As Global.System.Data.DataColumn
        
        Private columnTALDURUM As Global.System.Data.DataColumn
        
        Private columnTALIPTALNEDEN As Global.System.Data.DataColumn
        
        Private columnTALID As Global.System.Data.DataColumn
        
        Private columnTALSIRKET As Global.System.Data.DataColumn
        
        Private columnTALACIKLAMA1 As Global.System.Data.DataColumn
        
        Private columnTALACIKLAMA2 As Global.System.Data.DataColumn
        
        Private columnTALACIKLAMA3 As Global.System.Data.DataColumn
        
        Private columnTALOZKOD1 As Global.System.Data.DataColumn
        
        Private columnTALTAKIPNO As Global.System.Data.DataColumn
        
        Private columnTALSATONTAR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SATTALEP"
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
        Public ReadOnly Property TALNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALTALEPTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALTALEPTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALTALEPEDENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALTALEPEDEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALBIRIMAMIRIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALBIRIMAMIRI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALKODTIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALKODTIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALSTKKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALSTKKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALSTKCINSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALSTKCINS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALMIKTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALMIKTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALSTKBRMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALSTKBRM
            End Get
        End Property
        
    End Class
    
End Class
