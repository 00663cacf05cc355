Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParcaSacCikisDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParcaSacCikisRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParcaSacCikisRowDeleting As ParcaSacCikisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParcaSacCikisRowDeleted As ParcaSacCikisRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddParcaSacCikisRow(ByVal row As ParcaSacCikisRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddParcaSacCikisRow(ByVal PARSACTAR As String, ByVal PARSACPARTINO As String, ByVal PARSACISEMRINO As String, ByVal PARSACSTKCINS As String, ByVal PARSACEN As String, ByVal PARSACBOY As String, ByVal PARSACKALINLIK As String, ByVal PARSACMARKA As String, ByVal PARSACKALITE As String, ByVal PARSACMIKTAR As String, ByVal PARSACMIKTAR2 As String, ByVal PARSACRAFKODU As String, ByVal PARSACREYKODU As String, ByVal PARSACCARKOD As String, ByVal PARSACCARUNVAN As String, ByVal PARSACACIKLAMA1 As String, ByVal PARSACACIKLAMA2 As String, ByVal PARSACACIKLAMA3 As String, ByVal PARSACMEKANIK As String) As ParcaSacCikisRow
            Dim rowParcaSacCikisRow As ParcaSacCikisRow = CType(Me.NewRow,ParcaSacCikisRow)
            Dim columnValuesArray() As Object = New Object() {PARSACTAR, PARSACPARTINO, PARSACISEMRINO, PARSACSTKCINS, PARSACEN, PARSACBOY, PARSACKALINLIK, PARSACMARKA, PARSACKALITE, PARSACMIKTAR, PARSACMIKTAR2, PARSACRAFKODU, PARSACREYKODU, PARSACCARKOD, PARSACCARUNVAN, PARSACACIKLAMA1, PARSACACIKLAMA2, PARSACACIKLAMA3, PARSACMEKANIK}
            rowParcaSacCikisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowParcaSacCikisRow)
            Return rowParcaSacCikisRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParcaSacCikisDataTable = CType(MyBase.Clone,ParcaSacCikisDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParcaSacCikisDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPARSACTAR = MyBase.Columns("PARSACTAR")
            Me.columnPARSACPARTINO = MyBase.Columns("PARSACPARTINO")
            Me.columnPARSACISEMRINO = MyBase.Columns("PARSACISEMRINO")
            Me.columnPARSACSTKCINS = MyBase.Columns("PARSACSTKCINS")
            Me.columnPARSACEN = MyBase.Columns("PARSACEN")
            Me.columnPARSACBOY = MyBase.Columns("PARSACBOY")
            Me.columnPARSACKALINLIK = MyBase.Columns("PARSACKALINLIK")
            Me.columnPARSACMARKA = MyBase.Columns("PARSACMARKA")
            Me.columnPARSACKALITE = MyBase.Columns("PARSACKALITE")
            Me.columnPARSACMIKTAR = MyBase.Columns("PARSACMIKTAR")
            Me.columnPARSACMIKTAR2 = MyBase.Columns("PARSACMIKTAR2")
            Me.columnPARSACRAFKODU = MyBase.Columns("PARSACRAFKODU")
            Me.columnPARSACREYKODU = MyBase.Columns("PARSACREYKODU")
            Me.columnPARSACCARKOD = MyBase.Columns("PARSACCARKOD")
            Me.columnPARSACCARUNVAN = MyBase.Columns("PARSACCARUNVAN")
            Me.columnPARSACACIKLAMA1 = MyBase.Columns("PARSACACIKLAMA1")
            Me.columnPARSACACIKLAMA2 = MyBase.Columns("PARSACACIKLAMA2")
            Me.columnPARSACACIKLAMA3 = MyBase.Columns("PARSACACIKLAMA3")
            Me.columnPARSACMEKANIK = MyBase.Columns("PARSACMEKANIK")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPARSACTAR = New Global.System.Data.DataColumn("PARSACTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACTAR)
            Me.columnPARSACPARTINO = New Global.System.Data.DataColumn("PARSACPARTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACPARTINO)
            Me.columnPARSACISEMRINO = New Global.System.Data.DataColumn("PARSACISEMRINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACISEMRINO)
            Me.columnPARSACSTKCINS = New Global.System.Data.DataColumn("PARSACSTKCINS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACSTKCINS)
            Me.columnPARSACEN = New Global.System.Data.DataColumn("PARSACEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACEN)
            Me.columnPARSACBOY = New Global.System.Data.DataColumn("PARSACBOY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACBOY)
            Me.columnPARSACKALINLIK = New Global.System.Data.DataColumn("PARSACKALINLIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACKALINLIK)
            Me.columnPARSACMARKA = New Global.System.Data.DataColumn("PARSACMARKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACMARKA)
            Me.columnPARSACKALITE = New Global.System.Data.DataColumn("PARSACKALITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACKALITE)
            Me.columnPARSACMIKTAR = New Global.System.Data.DataColumn("PARSACMIKTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACMIKTAR)
            Me.columnPARSACMIKTAR2 = New Global.System.Data.DataColumn("PARSACMIKTAR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACMIKTAR2)
            Me.columnPARSACRAFKODU = New Global.System.Data.DataColumn("PARSACRAFKODU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACRAFKODU)
            Me.columnPARSACREYKODU = New Global.System.Data.DataColumn("PARSACREYKODU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACREYKODU)
            Me.columnPARSACCARKOD = New Global.System.Data.DataColumn("PARSACCARKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACCARKOD)
            Me.columnPARSACCARUNVAN = New Global.System.Data.DataColumn("PARSACCARUNVAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACCARUNVAN)
            Me.columnPARSACACIKLAMA1 = New Global.System.Data.DataColumn("PARSACACIKLAMA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACACIKLAMA1)
            Me.columnPARSACACIKLAMA2 = New Global.System.Data.DataColumn("PARSACACIKLAMA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACACIKLAMA2)
            Me.columnPARSACACIKLAMA3 = New Global.System.Data.DataColumn("PARSACACIKLAMA3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACACIKLAMA3)
            Me.columnPARSACMEKANIK = New Global.System.Data.DataColumn("PARSACMEKANIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARSACMEKANIK)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewParcaSacCikisRow() As ParcaSacCikisRow
            Return CType(Me.NewRow,ParcaSacCikisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParcaSacCikisRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParcaSacCikisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ParcaSacCikisRowChangedEvent) Is Nothing) Then
                RaiseEvent ParcaSacCikisRowChanged(Me, New ParcaSacCikisRowChangeEvent(CType(e.Row,ParcaSacCikisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ParcaSacCikisRowChangingEvent) Is Nothing) Then
                RaiseEvent ParcaSacCikisRowChanging(Me, New ParcaSacCikisRowChangeEvent(CType(e.Row,ParcaSacCikisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ParcaSacCikisRowDeletedEvent) Is Nothing) Then
                RaiseEvent ParcaSacCikisRowDeleted(Me, New ParcaSacCikisRowChangeEvent(CType(e.Row,ParcaSacCikisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ParcaSacCikisRowDeletingEvent) Is Nothing) Then
                RaiseEvent ParcaSacCikisRowDeleting(Me, New ParcaSacCikisRowChangeEvent(CType(e.Row,ParcaSacCikisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveParcaSacCikisRow(ByVal row As ParcaSacCikisRow)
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
            attribute2.FixedValue = "ParcaSacCikisDataTable"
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
    Partial Public Class SatinAlmaFiyatDataTable
        Inherits Global.System.Data.TypedTableBase(Of SatinAlmaFiyatRow)
        
        Private columnFIYHARREF As Global.System.Data.DataColumn
        
        Private columnFIYHARSIPFLAG As Global.System.Data.DataColumn
        
        Private columnFIYHARKODTIP As Global.System.Data.DataColumn
        
        Private columnFIYHARCARKOD As Global.System.Data.DataColumn
        
        Private columnFIYHARCARUNVAN As Global.System.Data.DataColumn
        
        Private columnFIYHARFIYAT As Global.System.Data.DataColumn
        
        Private columnFIYHARTUTAR As Global.System.Data.DataColumn
        
        Private columnFIYHARDOVKOD As Global.System.Data.DataColumn
        
        Private columnFIYHARDOVKUR As Global.System.Data.DataColumn
        
        Private columnFIYHARACIKLAMA As Global.System.Data.DataColumn
        
        Private columnFIYHARVADETAR As Global.System.Data.DataColumn
        
        Private columnFIYHARTERMINTAR As Global.System.Data.DataColumn
        
        Private columnFIYHARVADEGUN As Global.System.Data.DataColumn
        
        Private columnFIYHARODEMESEKLI As Global.System.Data.DataColumn
        
        Private columnFIYHARTESLIMATSEKLI As Global.System.Data.DataColumn
        
        Private columnSATFIYSTKKOD As Global.System.Data.DataColumn
        
        Private columnSATFIYSTKCINS As Global.System.Data.DataColumn
        
        Private columnSATFIYMIKTAR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SatinAlmaFiyat"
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
        Public ReadOnly Property FIYHARREFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARREF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIYHARSIPFLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARSIPFLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIYHARKODTIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARKODTIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIYHARCARKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARCARKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIYHARCARUNVANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARCARUNVAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIYHARFIYATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARFIYAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIYHARTUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARTUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIYHARDOVKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARDOVKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIYHARDOVKURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARDOVKUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIYHARACIKLAMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARACIKLAMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIYHARVADETARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARVADETAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIYHARTERMINTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARTERMINTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIYHARVADEGUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARVADEGUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIYHARODEMESEKLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARODEMESEKLI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FIYHARTESLIMATSEKLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYHARTESLIMATSEKLI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATFIYSTKKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATFIYSTKKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATFIYSTKCINSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATFIYSTKCINS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATFIYMIKTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATFIYMIKTAR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SatinAlmaFiyatRow
            Get
                Return CType(Me.Rows(index),SatinAlmaFiyatRow)
            End Get
        End Property
        
    End Class
    
End Class
