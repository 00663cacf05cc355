Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class depo_fisiDataTable
        Inherits Global.System.Data.TypedTableBase(Of depo_fisiRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event depo_fisiRowDeleting As depo_fisiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event depo_fisiRowDeleted As depo_fisiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Adddepo_fisiRow(ByVal row As depo_fisiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Adddepo_fisiRow( _
                    ByVal STKFISANADEPO As String,  _
                    ByVal STKFISKARDEPO As String,  _
                    ByVal STKFISTAR As String,  _
                    ByVal STKFISEVRAKNO1 As String,  _
                    ByVal STKHARSTKKOD As String,  _
                    ByVal STKHARSTKCINS As String,  _
                    ByVal STKHARMIKTAR As String,  _
                    ByVal STKHARMIKTAR2 As String,  _
                    ByVal STKHARACIKLAMA As String,  _
                    ByVal STKHARCARUNVAN As String,  _
                    ByVal STKBAKIYE2 As String,  _
                    ByVal STKRAFKODU As String,  _
                    ByVal STKREYKODU As String) As depo_fisiRow
            Dim rowdepo_fisiRow As depo_fisiRow = CType(Me.NewRow,depo_fisiRow)
            Dim columnValuesArray() As Object = New Object() {STKFISANADEPO, STKFISKARDEPO, STKFISTAR, STKFISEVRAKNO1, STKHARSTKKOD, STKHARSTKCINS, STKHARMIKTAR, STKHARMIKTAR2, STKHARACIKLAMA, STKHARCARUNVAN, STKBAKIYE2, STKRAFKODU, STKREYKODU}
            rowdepo_fisiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdepo_fisiRow)
            Return rowdepo_fisiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As depo_fisiDataTable = CType(MyBase.Clone,depo_fisiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New depo_fisiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSTKFISANADEPO = MyBase.Columns("STKFISANADEPO")
            Me.columnSTKFISKARDEPO = MyBase.Columns("STKFISKARDEPO")
            Me.columnSTKFISTAR = MyBase.Columns("STKFISTAR")
            Me.columnSTKFISEVRAKNO1 = MyBase.Columns("STKFISEVRAKNO1")
            Me.columnSTKHARSTKKOD = MyBase.Columns("STKHARSTKKOD")
            Me.columnSTKHARSTKCINS = MyBase.Columns("STKHARSTKCINS")
            Me.columnSTKHARMIKTAR = MyBase.Columns("STKHARMIKTAR")
            Me.columnSTKHARMIKTAR2 = MyBase.Columns("STKHARMIKTAR2")
            Me.columnSTKHARACIKLAMA = MyBase.Columns("STKHARACIKLAMA")
            Me.columnSTKHARCARUNVAN = MyBase.Columns("STKHARCARUNVAN")
            Me.columnSTKBAKIYE2 = MyBase.Columns("STKBAKIYE2")
            Me.columnSTKRAFKODU = MyBase.Columns("STKRAFKODU")
            Me.columnSTKREYKODU = MyBase.Columns("STKREYKODU")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSTKFISANADEPO = New Global.System.Data.DataColumn("STKFISANADEPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTKFISANADEPO)
            Me.columnSTKFISKARDEPO = New Global.System.Data.DataColumn("STKFISKARDEPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTKFISKARDEPO)
            Me.columnSTKFISTAR = New Global.System.Data.DataColumn("STKFISTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTKFISTAR)
            Me.columnSTKFISEVRAKNO1 = New Global.System.Data.DataColumn("STKFISEVRAKNO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTKFISEVRAKNO1)
            Me.columnSTKHARSTKKOD = New Global.System.Data.DataColumn("STKHARSTKKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTKHARSTKKOD)
            Me.columnSTKHARSTKCINS = New Global.System.Data.DataColumn("STKHARSTKCINS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTKHARSTKCINS)
            Me.columnSTKHARMIKTAR = New Global.System.Data.DataColumn("STKHARMIKTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTKHARMIKTAR)
            Me.columnSTKHARMIKTAR2 = New Global.System.Data.DataColumn("STKHARMIKTAR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTKHARMIKTAR2)
            Me.columnSTKHARACIKLAMA = New Global.System.Data.DataColumn("STKHARACIKLAMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTKHARACIKLAMA)
            Me.columnSTKHARCARUNVAN = New Global.System.Data.DataColumn("STKHARCARUNVAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTKHARCARUNVAN)
            Me.columnSTKBAKIYE2 = New Global.System.Data.DataColumn("STKBAKIYE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTKBAKIYE2)
            Me.columnSTKRAFKODU = New Global.System.Data.DataColumn("STKRAFKODU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTKRAFKODU)
            Me.columnSTKREYKODU = New Global.System.Data.DataColumn("STKREYKODU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTKREYKODU)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newdepo_fisiRow() As depo_fisiRow
            Return CType(Me.NewRow,depo_fisiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New depo_fisiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(depo_fisiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent depo_fisiRowChanged(Me, New depo_fisiRowChangeEvent(CType(e.Row,depo_fisiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent depo_fisiRowChanging(Me, New depo_fisiRowChangeEvent(CType(e.Row,depo_fisiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent depo_fisiRowDeleted(Me, New depo_fisiRowChangeEvent(CType(e.Row,depo_fisiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent depo_fisiRowDeleting(Me, New depo_fisiRowChangeEvent(CType(e.Row,depo_fisiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removedepo_fisiRow(ByVal row As depo_fisiRow)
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
            attribute2.FixedValue = "depo_fisiDataTable"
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
    Partial Public Class ParcaSacCikisDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParcaSacCikisRow)
        
        Private columnPARSACTAR As Global.System.Data.DataColumn
        
        Private columnPARSACPARTINO As Global.System.Data.DataColumn
        
        Private columnPARSACISEMRINO As Global.System.Data.DataColumn
        
        Private columnPARSACSTKCINS As Global.System.Data.DataColumn
        
        Private columnPARSACEN As Global.System.Data.DataColumn
        
        Private columnPARSACBOY As Global.System.Data.DataColumn
        
        Private columnPARSACKALINLIK As Global.System.Data.DataColumn
        
        Private columnPARSACMARKA As Global.System.Data.DataColumn
        
        Private columnPARSACKALITE As Global.System.Data.DataColumn
        
        Private columnPARSACMIKTAR As Global.System.Data.DataColumn
        
        Private columnPARSACMIKTAR2 As Global.System.Data.DataColumn
        
        Private columnPARSACRAFKODU As Global.System.Data.DataColumn
        
        Private columnPARSACREYKODU As Global.System.Data.DataColumn
        
        Private columnPARSACCARKOD As Global.System.Data.DataColumn
        
        Private columnPARSACCARUNVAN As Global.System.Data.DataColumn
        
        Private columnPARSACACIKLAMA1 As Global.System.Data.DataColumn
        
        Private columnPARSACACIKLAMA2 As Global.System.Data.DataColumn
        
        Private columnPARSACACIKLAMA3 As Global.System.Data.DataColumn
        
        Private columnPARSACMEKANIK As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ParcaSacCikis"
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
        Public ReadOnly Property PARSACTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACPARTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACPARTINO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACISEMRINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACISEMRINO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACSTKCINSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACSTKCINS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACBOYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACBOY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACKALINLIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACKALINLIK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACMARKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACMARKA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACKALITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACKALITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACMIKTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACMIKTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACMIKTAR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACMIKTAR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACRAFKODUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACRAFKODU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACREYKODUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACREYKODU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACCARKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACCARKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACCARUNVANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACCARUNVAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACACIKLAMA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACACIKLAMA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACACIKLAMA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACACIKLAMA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACACIKLAMA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACACIKLAMA3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARSACMEKANIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARSACMEKANIK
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ParcaSacCikisRow
            Get
                Return CType(Me.Rows(index),ParcaSacCikisRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParcaSacCikisRowChanging As ParcaSacCikisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ParcaSacCikisRowChanged As ParcaSacCikisRowChangeEventHandler
        
    End Class
    
End Class
