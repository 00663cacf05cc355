Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class satinalma_teklifiDataTable
        Inherits Global.System.Data.TypedTableBase(Of satinalma_teklifiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARKALINLIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARKALINLIK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARMIKTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARMIKTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARMIKTAR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARMIKTAR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARMIKTAR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARMIKTAR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARTALEPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARTALEPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARTAKIPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARTAKIPNO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As satinalma_teklifiRow
            Get
                Return CType(Me.Rows(index),satinalma_teklifiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event satinalma_teklifiRowChanging As satinalma_teklifiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event satinalma_teklifiRowChanged As satinalma_teklifiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event satinalma_teklifiRowDeleting As satinalma_teklifiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event satinalma_teklifiRowDeleted As satinalma_teklifiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsatinalma_teklifiRow(ByVal row As satinalma_teklifiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsatinalma_teklifiRow( _
                    ByVal SATTEKHARREFNO As String,  _
                    ByVal SATTEKHARTAR As String,  _
                    ByVal SATTEKHARODEMESEKLI As String,  _
                    ByVal SATTEKHAREVRAKNO As String,  _
                    ByVal SATTEKHARVADETAR As String,  _
                    ByVal SATTEKHARTESLIMAT As String,  _
                    ByVal SATTEKHARSIRANO As String,  _
                    ByVal SATTEKHARSTKKOD As String,  _
                    ByVal SATTEKHARSTKCINS As String,  _
                    ByVal SATTEKHARKALITE As String,  _
                    ByVal SATTEKHARMARKA As String,  _
                    ByVal SATTEKHARMEKANIK As String,  _
                    ByVal SATTEKHAROZKUTLE As String,  _
                    ByVal SATTEKHAREN As String,  _
                    ByVal SATTEKHARBOY As String,  _
                    ByVal SATTEKHARKALINLIK As String,  _
                    ByVal SATTEKHARMIKTAR As String,  _
                    ByVal SATTEKHARMIKTAR2 As String,  _
                    ByVal SATTEKHARMIKTAR3 As String,  _
                    ByVal SATTEKHARTALEPNO As String,  _
                    ByVal SATTEKHARTAKIPNO As String) As satinalma_teklifiRow
            Dim rowsatinalma_teklifiRow As satinalma_teklifiRow = CType(Me.NewRow,satinalma_teklifiRow)
            Dim columnValuesArray() As Object = New Object() {SATTEKHARREFNO, SATTEKHARTAR, SATTEKHARODEMESEKLI, SATTEKHAREVRAKNO, SATTEKHARVADETAR, SATTEKHARTESLIMAT, SATTEKHARSIRANO, SATTEKHARSTKKOD, SATTEKHARSTKCINS, SATTEKHARKALITE, SATTEKHARMARKA, SATTEKHARMEKANIK, SATTEKHAROZKUTLE, SATTEKHAREN, SATTEKHARBOY, SATTEKHARKALINLIK, SATTEKHARMIKTAR, SATTEKHARMIKTAR2, SATTEKHARMIKTAR3, SATTEKHARTALEPNO, SATTEKHARTAKIPNO}
            rowsatinalma_teklifiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsatinalma_teklifiRow)
            Return rowsatinalma_teklifiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As satinalma_teklifiDataTable = CType(MyBase.Clone,satinalma_teklifiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New satinalma_teklifiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSATTEKHARREFNO = MyBase.Columns("SATTEKHARREFNO")
            Me.columnSATTEKHARTAR = MyBase.Columns("SATTEKHARTAR")
            Me.columnSATTEKHARODEMESEKLI = MyBase.Columns("SATTEKHARODEMESEKLI")
            Me.columnSATTEKHAREVRAKNO = MyBase.Columns("SATTEKHAREVRAKNO")
            Me.columnSATTEKHARVADETAR = MyBase.Columns("SATTEKHARVADETAR")
            Me.columnSATTEKHARTESLIMAT = MyBase.Columns("SATTEKHARTESLIMAT")
            Me.columnSATTEKHARSIRANO = MyBase.Columns("SATTEKHARSIRANO")
            Me.columnSATTEKHARSTKKOD = MyBase.Columns("SATTEKHARSTKKOD")
            Me.columnSATTEKHARSTKCINS = MyBase.Columns("SATTEKHARSTKCINS")
            Me.columnSATTEKHARKALITE = MyBase.Columns("SATTEKHARKALITE")
            Me.columnSATTEKHARMARKA = MyBase.Columns("SATTEKHARMARKA")
            Me.columnSATTEKHARMEKANIK = MyBase.Columns("SATTEKHARMEKANIK")
            Me.columnSATTEKHAROZKUTLE = MyBase.Columns("SATTEKHAROZKUTLE")
            Me.columnSATTEKHAREN = MyBase.Columns("SATTEKHAREN")
            Me.columnSATTEKHARBOY = MyBase.Columns("SATTEKHARBOY")
            Me.columnSATTEKHARKALINLIK = MyBase.Columns("SATTEKHARKALINLIK")
            Me.columnSATTEKHARMIKTAR = MyBase.Columns("SATTEKHARMIKTAR")
            Me.columnSATTEKHARMIKTAR2 = MyBase.Columns("SATTEKHARMIKTAR2")
            Me.columnSATTEKHARMIKTAR3 = MyBase.Columns("SATTEKHARMIKTAR3")
            Me.columnSATTEKHARTALEPNO = MyBase.Columns("SATTEKHARTALEPNO")
            Me.columnSATTEKHARTAKIPNO = MyBase.Columns("SATTEKHARTAKIPNO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSATTEKHARREFNO = New Global.System.Data.DataColumn("SATTEKHARREFNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARREFNO)
            Me.columnSATTEKHARTAR = New Global.System.Data.DataColumn("SATTEKHARTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARTAR)
            Me.columnSATTEKHARODEMESEKLI = New Global.System.Data.DataColumn("SATTEKHARODEMESEKLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARODEMESEKLI)
            Me.columnSATTEKHAREVRAKNO = New Global.System.Data.DataColumn("SATTEKHAREVRAKNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHAREVRAKNO)
            Me.columnSATTEKHARVADETAR = New Global.System.Data.DataColumn("SATTEKHARVADETAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARVADETAR)
            Me.columnSATTEKHARTESLIMAT = New Global.System.Data.DataColumn("SATTEKHARTESLIMAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARTESLIMAT)
            Me.columnSATTEKHARSIRANO = New Global.System.Data.DataColumn("SATTEKHARSIRANO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARSIRANO)
            Me.columnSATTEKHARSTKKOD = New Global.System.Data.DataColumn("SATTEKHARSTKKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARSTKKOD)
            Me.columnSATTEKHARSTKCINS = New Global.System.Data.DataColumn("SATTEKHARSTKCINS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARSTKCINS)
            Me.columnSATTEKHARKALITE = New Global.System.Data.DataColumn("SATTEKHARKALITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARKALITE)
            Me.columnSATTEKHARMARKA = New Global.System.Data.DataColumn("SATTEKHARMARKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARMARKA)
            Me.columnSATTEKHARMEKANIK = New Global.System.Data.DataColumn("SATTEKHARMEKANIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARMEKANIK)
            Me.columnSATTEKHAROZKUTLE = New Global.System.Data.DataColumn("SATTEKHAROZKUTLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHAROZKUTLE)
            Me.columnSATTEKHAREN = New Global.System.Data.DataColumn("SATTEKHAREN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHAREN)
            Me.columnSATTEKHARBOY = New Global.System.Data.DataColumn("SATTEKHARBOY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARBOY)
            Me.columnSATTEKHARKALINLIK = New Global.System.Data.DataColumn("SATTEKHARKALINLIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARKALINLIK)
            Me.columnSATTEKHARMIKTAR = New Global.System.Data.DataColumn("SATTEKHARMIKTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARMIKTAR)
            Me.columnSATTEKHARMIKTAR2 = New Global.System.Data.DataColumn("SATTEKHARMIKTAR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARMIKTAR2)
            Me.columnSATTEKHARMIKTAR3 = New Global.System.Data.DataColumn("SATTEKHARMIKTAR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARMIKTAR3)
            Me.columnSATTEKHARTALEPNO = New Global.System.Data.DataColumn("SATTEKHARTALEPNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARTALEPNO)
            Me.columnSATTEKHARTAKIPNO = New Global.System.Data.DataColumn("SATTEKHARTAKIPNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARTAKIPNO)
            Me.columnSATTEKHARREFNO.Caption = "Ref.No"
            Me.columnSATTEKHARTAR.Caption = "Teklif Tarihi"
            Me.columnSATTEKHARODEMESEKLI.Caption = "Ödeme Şekli"
            Me.columnSATTEKHAREVRAKNO.Caption = "Teklif No"
            Me.columnSATTEKHARVADETAR.Caption = "Teklif Vade Tarihi"
            Me.columnSATTEKHARTESLIMAT.Caption = "Teslimat Şekli"
            Me.columnSATTEKHARSIRANO.Caption = "Kalem No"
            Me.columnSATTEKHARSTKKOD.Caption = "Ürün Kodu"
            Me.columnSATTEKHARSTKCINS.Caption = "Ürün Cinsi"
            Me.columnSATTEKHARKALITE.Caption = "Kalite"
            Me.columnSATTEKHARMARKA.Caption = "Marka"
            Me.columnSATTEKHARMEKANIK.Caption = "Mekanik Özellik"
            Me.columnSATTEKHAROZKUTLE.Caption = "Öz Kütle"
            Me.columnSATTEKHAREN.Caption = "En"
            Me.columnSATTEKHARBOY.Caption = "Boy"
            Me.columnSATTEKHARKALINLIK.Caption = "Kalınlık"
            Me.columnSATTEKHARMIKTAR.Caption = "Miktar 1"
            Me.columnSATTEKHARMIKTAR2.Caption = "Miktar 2"
            Me.columnSATTEKHARMIKTAR3.Caption = "Miktar 3"
            Me.columnSATTEKHARTALEPNO.Caption = "Talep No"
            Me.columnSATTEKHARTAKIPNO.Caption = "Takip No"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsatinalma_teklifiRow() As satinalma_teklifiRow
            Return CType(Me.NewRow,satinalma_teklifiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New satinalma_teklifiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(satinalma_teklifiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.satinalma_teklifiRowChangedEvent) Is Nothing) Then
                RaiseEvent satinalma_teklifiRowChanged(Me, New satinalma_teklifiRowChangeEvent(CType(e.Row,satinalma_teklifiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.satinalma_teklifiRowChangingEvent) Is Nothing) Then
                RaiseEvent satinalma_teklifiRowChanging(Me, New satinalma_teklifiRowChangeEvent(CType(e.Row,satinalma_teklifiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.satinalma_teklifiRowDeletedEvent) Is Nothing) Then
                RaiseEvent satinalma_teklifiRowDeleted(Me, New satinalma_teklifiRowChangeEvent(CType(e.Row,satinalma_teklifiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.satinalma_teklifiRowDeletingEvent) Is Nothing) Then
                RaiseEvent satinalma_teklifiRowDeleting(Me, New satinalma_teklifiRowChangeEvent(CType(e.Row,satinalma_teklifiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesatinalma_teklifiRow(ByVal row As satinalma_teklifiRow)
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
            attribute2.FixedValue = "satinalma_teklifiDataTable"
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
        
        Private Sub satinalma_teklifiDataTable_satinalma_teklifiRowChanging(ByVal sender As Object, ByVal e As satinalma_teklifiRowChangeEvent) Handles Me.satinalma_teklifiRowChanging
            
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class satinalma_teklifi2DataTable
        Inherits Global.System.Data.TypedTableBase(Of satinalma_teklifi2Row)
        
        Private columnSATTEKHARSTKKOD As Global.System.Data.DataColumn
        
        Private columnSATTEKHARSTKCINS As Global.System.Data.DataColumn
        
        Private columnSATTEKHARMIKTAR As Global.System.Data.DataColumn
        
        Private columnSATTEKCARFIYAT As Global.System.Data.DataColumn
        
        Private columnSATTEKCARTERMINTAR As Global.System.Data.DataColumn
        
        Private columnSATTEKCARACIKLAMA As Global.System.Data.DataColumn
        
        Private columnCARKOD As Global.System.Data.DataColumn
        
        Private columnCARUNVAN As Global.System.Data.DataColumn
        
        Private columnSATTEKHARTUTAR As Global.System.Data.DataColumn
        
        Private columnSIRANO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "satinalma_teklifi2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
