Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class teklifDataTable
        Inherits Global.System.Data.TypedTableBase(Of teklifRow)
        
        Private columnTEKHARGENISLIK As Global.System.Data.DataColumn
        
        Private columnTEKHARBOY As Global.System.Data.DataColumn
        
        Private columnTEKHARKALINLIK As Global.System.Data.DataColumn
        
        Private columnTEKHARKALITE As Global.System.Data.DataColumn
        
        Private columnTEKHARURETICI As Global.System.Data.DataColumn
        
        Private columnTEKHARTERMINTAR As Global.System.Data.DataColumn
        
        Private columnTEKHARTUTAR As Global.System.Data.DataColumn
        
        Private columnTEKHARFIYAT As Global.System.Data.DataColumn
        
        Private columnTEKHARMIKTAR As Global.System.Data.DataColumn
        
        Private columnTEKHARMIKTAR2 As Global.System.Data.DataColumn
        
        Private columnTEKHARSIRANO As Global.System.Data.DataColumn
        
        Private columnTEKFISUNVAN As Global.System.Data.DataColumn
        
        Private columnTEKFISCARYETKILI As Global.System.Data.DataColumn
        
        Private columnTEKFISGECERLILIKSURESI As Global.System.Data.DataColumn
        
        Private columnTEKFISTAR As Global.System.Data.DataColumn
        
        Private columnTEKFISEVRAKNO2 As Global.System.Data.DataColumn
        
        Private columnTEKFISODEMETIPI As Global.System.Data.DataColumn
        
        Private columnTEKFISVADETAR As Global.System.Data.DataColumn
        
        Private columnTEKFISTESLIMATTIPI As Global.System.Data.DataColumn
        
        Private columnTEKFISTOPTUTAR As Global.System.Data.DataColumn
        
        Private columnTEKFISTOPKDV As Global.System.Data.DataColumn
        
        Private columnTEKFISGENTOPLAM As Global.System.Data.DataColumn
        
        Private columnTEKHARMIKTAR3 As Global.System.Data.DataColumn
        
        Private columnTEKHARISLEM As Global.System.Data.DataColumn
        
        Private columnTEKHARCARPAN As Global.System.Data.DataColumn
        
        Private columnTEKHARHAMFIY As Global.System.Data.DataColumn
        
        Private columnTEKHARPLZFIY As Global.System.Data.DataColumn
        
        Private columnTEKHARBKFIY As Global.System.Data.DataColumn
        
        Private columnTEKHARFIREFIY As Global.System.Data.DataColumn
        
        Private columnTEKHARTUTAR2 As Global.System.Data.DataColumn
        
        Private columnTEKHARLZRFIYAT As Global.System.Data.DataColumn
        
        Private columnTEKHARFIRELIFIY As Global.System.Data.DataColumn
        
        Private columnTEKHARSTKCINS As Global.System.Data.DataColumn
        
        Private columnTEKFISTOPTUTAR2 As Global.System.Data.DataColumn
        
        Private columnTEKFISTOPKDV2 As Global.System.Data.DataColumn
        
        Private columnTEKFISGENTOPLAM2 As Global.System.Data.DataColumn
        
        Private columnTEKFISFIYTIP As Global.System.Data.DataColumn
        
        Private columnTEKFISTERMINTAR As Global.System.Data.DataColumn
        
        Private columnTEKFISADR As Global.System.Data.DataColumn
        
        Private columnTEKFISDOVKOD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "teklif"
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
        Public ReadOnly Property TEKHARGENISLIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARGENISLIK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARBOYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARBOY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARKALINLIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARKALINLIK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARKALITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARKALITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARURETICIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARURETICI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARTERMINTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARTERMINTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARTUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARTUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARFIYATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARFIYAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARMIKTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARMIKTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARMIKTAR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARMIKTAR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARSIRANOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARSIRANO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISUNVANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISUNVAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISCARYETKILIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISCARYETKILI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISGECERLILIKSURESIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISGECERLILIKSURESI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISEVRAKNO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISEVRAKNO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISODEMETIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISODEMETIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISVADETARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISVADETAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISTESLIMATTIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISTESLIMATTIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISTOPTUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISTOPTUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISTOPKDVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISTOPKDV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISGENTOPLAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISGENTOPLAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARMIKTAR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARMIKTAR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARISLEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARISLEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARCARPANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARCARPAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARHAMFIYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARHAMFIY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARPLZFIYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARPLZFIY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARBKFIYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARBKFIY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARFIREFIYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARFIREFIY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARTUTAR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARTUTAR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARLZRFIYATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARLZRFIYAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARFIRELIFIYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARFIRELIFIY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKHARSTKCINSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKHARSTKCINS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISTOPTUTAR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISTOPTUTAR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISTOPKDV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISTOPKDV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISGENTOPLAM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISGENTOPLAM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISFIYTIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISFIYTIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISTERMINTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISTERMINTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISADRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISADR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TEKFISDOVKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKFISDOVKOD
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As teklifRow
            Get
                Return CType(Me.Rows(index),teklifRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event teklifRowChanging As teklifRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event teklifRowChanged As teklifRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event teklifRowDeleting As teklifRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event teklifRowDeleted As teklifRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddteklifRow(ByVal row As teklifRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddteklifRow( _
                    ByVal TEKHARGENISLIK As String,  _
                    ByVal TEKHARBOY As String,  _
                    ByVal TEKHARKALINLIK As String,  _
                    ByVal TEKHARKALITE As String,  _
                    ByVal TEKHARURETICI As String,  _
                    ByVal TEKHARTERMINTAR As String,  _
                    ByVal TEKHARTUTAR As String,  _
                    ByVal TEKHARFIYAT As String,  _
                    ByVal TEKHARMIKTAR As String,  _
                    ByVal TEKHARMIKTAR2 As String,  _
                    ByVal TEKHARSIRANO As String,  _
                    ByVal TEKFISUNVAN As String,  _
                    ByVal TEKFISCARYETKILI As String,  _
                    ByVal TEKFISGECERLILIKSURESI As String,  _
                    ByVal TEKFISTAR As String,  _
                    ByVal TEKFISEVRAKNO2 As String,  _
                    ByVal TEKFISODEMETIPI As String,  _
                    ByVal TEKFISVADETAR As String,  _
                    ByVal TEKFISTESLIMATTIPI As String,  _
                    ByVal TEKFISTOPTUTAR As String,  _
                    ByVal TEKFISTOPKDV As String,  _
                    ByVal TEKFISGENTOPLAM As String,  _
                    ByVal TEKHARMIKTAR3 As String,  _
                    ByVal TEKHARISLEM As String,  _
                    ByVal TEKHARCARPAN As String,  _
                    ByVal TEKHARHAMFIY As String,  _
                    ByVal TEKHARPLZFIY As String,  _
                    ByVal TEKHARBKFIY As String,  _
                    ByVal TEKHARFIREFIY As String,  _
                    ByVal TEKHARTUTAR2 As String,  _
                    ByVal TEKHARLZRFIYAT As String,  _
                    ByVal TEKHARFIRELIFIY As String,  _
                    ByVal TEKHARSTKCINS As String,  _
                    ByVal TEKFISTOPTUTAR2 As String,  _
                    ByVal TEKFISTOPKDV2 As String,  _
                    ByVal TEKFISGENTOPLAM2 As String,  _
                    ByVal TEKFISFIYTIP As String,  _
                    ByVal TEKFISTERMINTAR As String,  _
                    ByVal TEKFISADR As String,  _
                    ByVal TEKFISDOVKOD As String) As teklifRow
            Dim rowteklifRow As teklifRow = CType(Me.NewRow,teklifRow)
            Dim columnValuesArray() As Object = New Object() {TEKHARGENISLIK, TEKHARBOY, TEKHARKALINLIK, TEKHARKALITE, TEKHARURETICI, TEKHARTERMINTAR, TEKHARTUTAR, TEKHARFIYAT, TEKHARMIKTAR, TEKHARMIKTAR2, TEKHARSIRANO, TEKFISUNVAN, TEKFISCARYETKILI, TEKFISGECERLILIKSURESI, TEKFISTAR, TEKFISEVRAKNO2, TEKFISODEMETIPI, TEKFISVADETAR, TEKFISTESLIMATTIPI, TEKFISTOPTUTAR, TEKFISTOPKDV, TEKFISGENTOPLAM, TEKHARMIKTAR3, TEKHARISLEM, TEKHARCARPAN, TEKHARHAMFIY, TEKHARPLZFIY, TEKHARBKFIY, TEKHARFIREFIY, TEKHARTUTAR2, TEKHARLZRFIYAT, TEKHARFIRELIFIY, TEKHARSTKCINS, TEKFISTOPTUTAR2, TEKFISTOPKDV2, TEKFISGENTOPLAM2, TEKFISFIYTIP, TEKFISTERMINTAR, TEKFISADR, TEKFISDOVKOD}
            rowteklifRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowteklifRow)
            Return rowteklifRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As teklifDataTable = CType(MyBase.Clone,teklifDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New teklifDataTable()
        End Function
        
    End Class
    
End Class
