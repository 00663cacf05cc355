' Defines a typed DataSet with two typed tables whose rows are all String columns, reachable
' through named column properties and a typed indexer. In the first table, InitClass creates the
' columns and caches each one in a field, while InitVars refills those fields by column name after
' Clone or deserialization. NewRowFromBuilder makes every row of the table the typed row class,
' which is why the casts in Item, the row-change overrides and NewSATTEKHARKARSILASTIRRow succeed.
' GetTypedTableSchema describes the table for XML serialization and adds the DataSet schema to the
' caller's schema set at most once. The second table's constructors set its name and copy settings
' from an existing table or from serialized data.
Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SATTEKHARKARSILASTIRDataTable
        Inherits Global.System.Data.TypedTableBase(Of SATTEKHARKARSILASTIRRow)
        
        ''' <summary>
        ''' Returns the column cached in a field, filled by InitClass when the columns are built or
        ''' by InitVars after a clone or deserialization; the column accessors below work the same
        ''' way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKCARCARKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKCARCARKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKCARUNVANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKCARUNVAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKCARTUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKCARTUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKCARTERMINTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKCARTERMINTAR
            End Get
        End Property
        
        ''' <summary>
        ''' Like every column in this table, this one holds String values, so callers parse or
        ''' format any numbers themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARTALEPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARTALEPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKCARFIYATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKCARFIYAT
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designer property grids by Browsable(false); it reports the same number as
        ''' Rows.Count, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based position into Rows; an index outside 0 to Count-1 fails in the underlying row
        ''' collection before the cast runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SATTEKHARKARSILASTIRRow
            Get
                ' The cast cannot fail for rows of this table, because NewRowFromBuilder makes
                ' every row the typed class.
                Return CType(Me.Rows(index),SATTEKHARKARSILASTIRRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed events below are raised by the On-overrides further down, each just after the
        ''' base class has raised its untyped event for the same change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SATTEKHARKARSILASTIRRowChanging As SATTEKHARKARSILASTIRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SATTEKHARKARSILASTIRRowChanged As SATTEKHARKARSILASTIRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SATTEKHARKARSILASTIRRowDeleting As SATTEKHARKARSILASTIRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SATTEKHARKARSILASTIRRowDeleted As SATTEKHARKARSILASTIRRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewSATTEKHARKARSILASTIRRow on this table; the row collection
        ''' rejects a row that belongs to another table or is already in this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSATTEKHARKARSILASTIRRow(ByVal row As SATTEKHARKARSILASTIRRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes one value per column, and the parameters follow the column order built in
        ''' InitClass: twelve parameters for twelve columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSATTEKHARKARSILASTIRRow(ByVal SATTEKHARSIRANO As String, ByVal SATTEKHARSTKKOD As String, ByVal SATTEKHARSTKCINS As String, ByVal SATTEKHARMIKTAR As String, ByVal SATTEKHARMIKTAR2 As String, ByVal SATTEKCARTEKID As String, ByVal SATTEKCARCARKOD As String, ByVal SATTEKCARUNVAN As String, ByVal SATTEKCARTUTAR As String, ByVal SATTEKCARTERMINTAR As String, ByVal SATTEKHARTALEPNO As String, ByVal SATTEKCARFIYAT As String) As SATTEKHARKARSILASTIRRow
            Dim rowSATTEKHARKARSILASTIRRow As SATTEKHARKARSILASTIRRow = CType(Me.NewRow,SATTEKHARKARSILASTIRRow)
            ' Values map by position, not by name, so SATTEKHARSIRANO lands in column 0 and
            ' SATTEKCARFIYAT in column 11; since all columns are String, a reordered array would
            ' put values in the wrong columns without any error.
            Dim columnValuesArray() As Object = New Object() {SATTEKHARSIRANO, SATTEKHARSTKKOD, SATTEKHARSTKCINS, SATTEKHARMIKTAR, SATTEKHARMIKTAR2, SATTEKCARTEKID, SATTEKCARCARKOD, SATTEKCARUNVAN, SATTEKCARTUTAR, SATTEKCARTERMINTAR, SATTEKHARTALEPNO, SATTEKCARFIYAT}
            rowSATTEKHARKARSILASTIRRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with the Add action, and the typed events
            ' follow; the same row object is returned for further edits.
            Me.Rows.Add(rowSATTEKHARKARSILASTIRRow)
            Return rowSATTEKHARKARSILASTIRRow
        End Function
        
        ''' <summary>
        ''' Cloning copies only the schema, not the rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance, so the cast to this typed
            ' class succeeds, but the copy's cached column fields are still empty.
            Dim cln As SATTEKHARKARSILASTIRDataTable = CType(MyBase.Clone,SATTEKHARKARSILASTIRDataTable)
            ' Without this step, every column property on the clone would return Nothing even
            ' though its columns exist.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base class whenever it needs a fresh table of the same type, for example
        ''' during Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SATTEKHARKARSILASTIRDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each cached column field by looking the column up by name; a name not present in
        ''' Columns leaves its field as Nothing instead of failing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSATTEKHARSIRANO = MyBase.Columns("SATTEKHARSIRANO")
            Me.columnSATTEKHARSTKKOD = MyBase.Columns("SATTEKHARSTKKOD")
            Me.columnSATTEKHARSTKCINS = MyBase.Columns("SATTEKHARSTKCINS")
            Me.columnSATTEKHARMIKTAR = MyBase.Columns("SATTEKHARMIKTAR")
            Me.columnSATTEKHARMIKTAR2 = MyBase.Columns("SATTEKHARMIKTAR2")
            Me.columnSATTEKCARTEKID = MyBase.Columns("SATTEKCARTEKID")
            Me.columnSATTEKCARCARKOD = MyBase.Columns("SATTEKCARCARKOD")
            Me.columnSATTEKCARUNVAN = MyBase.Columns("SATTEKCARUNVAN")
            Me.columnSATTEKCARTUTAR = MyBase.Columns("SATTEKCARTUTAR")
            Me.columnSATTEKCARTERMINTAR = MyBase.Columns("SATTEKCARTERMINTAR")
            Me.columnSATTEKHARTALEPNO = MyBase.Columns("SATTEKHARTALEPNO")
            Me.columnSATTEKCARFIYAT = MyBase.Columns("SATTEKCARFIYAT")
        End Sub
        
        ''' <summary>
        ''' Builds the twelve columns in the order that AddSATTEKHARKARSILASTIRRow and ItemArray
        ''' rely on; the Nothing argument means no column is computed from an expression.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes the column serialize as a child XML element of the row
            ' rather than as an attribute.
            Me.columnSATTEKHARSIRANO = New Global.System.Data.DataColumn("SATTEKHARSIRANO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARSIRANO)
            Me.columnSATTEKHARSTKKOD = New Global.System.Data.DataColumn("SATTEKHARSTKKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARSTKKOD)
            Me.columnSATTEKHARSTKCINS = New Global.System.Data.DataColumn("SATTEKHARSTKCINS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARSTKCINS)
            Me.columnSATTEKHARMIKTAR = New Global.System.Data.DataColumn("SATTEKHARMIKTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARMIKTAR)
            Me.columnSATTEKHARMIKTAR2 = New Global.System.Data.DataColumn("SATTEKHARMIKTAR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARMIKTAR2)
            Me.columnSATTEKCARTEKID = New Global.System.Data.DataColumn("SATTEKCARTEKID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKCARTEKID)
            Me.columnSATTEKCARCARKOD = New Global.System.Data.DataColumn("SATTEKCARCARKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKCARCARKOD)
            Me.columnSATTEKCARUNVAN = New Global.System.Data.DataColumn("SATTEKCARUNVAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKCARUNVAN)
            Me.columnSATTEKCARTUTAR = New Global.System.Data.DataColumn("SATTEKCARTUTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKCARTUTAR)
            Me.columnSATTEKCARTERMINTAR = New Global.System.Data.DataColumn("SATTEKCARTERMINTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKCARTERMINTAR)
            Me.columnSATTEKHARTALEPNO = New Global.System.Data.DataColumn("SATTEKHARTALEPNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARTALEPNO)
            Me.columnSATTEKCARFIYAT = New Global.System.Data.DataColumn("SATTEKCARFIYAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKCARFIYAT)
        End Sub
        
        ''' <summary>
        ''' The row starts detached, carrying this table's schema, and becomes part of the table
        ''' only when passed to AddSATTEKHARKARSILASTIRRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSATTEKHARKARSILASTIRRow() As SATTEKHARKARSILASTIRRow
            Return CType(Me.NewRow,SATTEKHARKARSILASTIRRow)
        End Function
        
        ''' <summary>
        ''' Row factory called by the base class for every new row, which is what makes all rows of
        ''' this table typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SATTEKHARKARSILASTIRRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table produces, so typed row arrays are created
        ''' with the right element type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SATTEKHARKARSILASTIRRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so handlers of the untyped RowChanged event run before
        ''' handlers of the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SATTEKHARKARSILASTIRRowChanged(Me, New SATTEKHARKARSILASTIRRowChangeEvent(CType(e.Row,SATTEKHARKARSILASTIRRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same ordering for the Changing stage: base handlers first, then the typed event, both
        ''' before the change is committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SATTEKHARKARSILASTIRRowChanging(Me, New SATTEKHARKARSILASTIRRowChangeEvent(CType(e.Row,SATTEKHARKARSILASTIRRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted; the typed row is passed on even though its current
        ''' values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SATTEKHARKARSILASTIRRowDeleted(Me, New SATTEKHARKARSILASTIRRowChangeEvent(CType(e.Row,SATTEKHARKARSILASTIRRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SATTEKHARKARSILASTIRRowDeleting(Me, New SATTEKHARKARSILASTIRRowChangeEvent(CType(e.Row,SATTEKHARKARSILASTIRRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes and accepts at once, so the row leaves the table outright and is no
        ''' longer tracked as a deleted row for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSATTEKHARKARSILASTIRRow(ByVal row As SATTEKHARKARSILASTIRRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider named in XmlSchemaProviderAttribute: it returns a complex type
        ''' describing this table and makes sure the DataSet's schema is in the given set, without
        ''' adding a byte-identical copy twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet1 is built only to read its namespace and its serializable
            ' schema.
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts any number of schema elements, from zero up to
            ' Decimal.MaxValue, validated laxly.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one diffgram element; MaxOccurs stays at its
            ' default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes record the DataSet namespace and the table type name so a reader
            ' can map the XML back to this table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SATTEKHARKARSILASTIRDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already holds schemas for the target namespace is a comparison
            ' needed; otherwise the schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1, and each candidate schema in
                    ' the set is serialized into s2 for a byte-by-byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each candidate stops bytes left from a longer earlier
                        ' candidate from changing the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Differing lengths rule out a match without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first mismatched byte or at the end of s1; with 5-byte
                            ' streams that differ at the third byte, the loop ends with s1 at
                            ' position 3, not 5, so no match is found.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the schema is
                            ' already present and adding it again is skipped.
                            If (s1.Position = s1.Length) Then
                                ' Returning from inside the Try still runs the Finally block, so
                                ' both streams are closed.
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
            ' Reached when the namespace is new or no candidate matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SATTEKHARKARSILASTIR2DataTable
        Inherits Global.System.Data.TypedTableBase(Of SATTEKHARKARSILASTIR2Row)
        
        ''' <summary>
        ''' Parameterless constructor: it names the table, then brackets column setup with BeginInit
        ''' and EndInit so the setup is applied as one batch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SATTEKHARKARSILASTIR2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table, which must belong to a DataSet, because
        ''' table.DataSet is read without a check for Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ' DataSet's values; otherwise this table keeps its own defaults.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names as text.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor: the base restores columns and rows from the serialized
        ''' data, and InitVars then binds the cached column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached TUTAR column, like the other column accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKCARCARKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKCARCARKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKCARUNVANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKCARUNVAN
            End Get
        End Property
        
        ''' <summary>
        ''' Same as the first table's Count: hidden from property grids, and it counts every entry
        ''' in Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based typed access to a row; the cast depends on this table producing typed rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SATTEKHARKARSILASTIR2Row
            Get
                Return CType(Me.Rows(index),SATTEKHARKARSILASTIR2Row)
            End Get
        End Property
        
    End Class
    
End Class
