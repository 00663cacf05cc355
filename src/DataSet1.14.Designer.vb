Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SATTALEPDataTable
        Inherits Global.System.Data.TypedTableBase(Of SATTALEPRow)
        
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
            attribute2.FixedValue = "SATTALEPDataTable"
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
    Partial Public Class SATTALEPTEKLIFDataTable
        Inherits Global.System.Data.TypedTableBase(Of SATTALEPTEKLIFRow)
        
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
        
        Private columnTALACIKLAMA1 As Global.System.Data.DataColumn
        
        Private columnTALACIKLAMA2 As Global.System.Data.DataColumn
        
        Private columnTALACIKLAMA3 As Global.System.Data.DataColumn
        
        Private columnTALOZKOD1 As Global.System.Data.DataColumn
        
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
        
        Private columnSATTEKHARFIYAT As Global.System.Data.DataColumn
        
        Private columnSATTEKHARTUTAR As Global.System.Data.DataColumn
        
        Private columnSATTEKHARTERMINTAR As Global.System.Data.DataColumn
        
        Private columnSATTEKHARVADEGUN As Global.System.Data.DataColumn
        
        Private columnSATTEKHARVADETAR As Global.System.Data.DataColumn
        
        Private columnSATTEKHARDOVKOD As Global.System.Data.DataColumn
        
        Private columnSATTEKHARDOVKUR As Global.System.Data.DataColumn
        
        Private columnSATTEKHARISKYUZ1 As Global.System.Data.DataColumn
        
        Private columnSATTEKHARISKYUZ2 As Global.System.Data.DataColumn
        
        Private columnSATTEKHARISKYUZ3 As Global.System.Data.DataColumn
        
        Private columnSATTEKHARKDVYUZ As Global.System.Data.DataColumn
        
        Private columnSATTEKHARACIKLAMA As Global.System.Data.DataColumn
        
        Private columnSATTEKHARODEMESEKLI As Global.System.Data.DataColumn
        
        Private columnSATTEKHARTESSEKLI As Global.System.Data.DataColumn
        
        Private columnSATTEKHARKDVTUTARI As Global.System.Data.DataColumn
        
        Private columnSATTEKHARKDVMATRAHI As Global.System.Data.DataColumn
        
        Private columnSATTEKHARINDTOP As Global.System.Data.DataColumn
        
        Private columnSATTEKHARGENTOP As Global.System.Data.DataColumn
        
        Private columnTALTAKIPNO As Global.System.Data.DataColumn
        
        Private columnTALSATONTAR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SATTALEPTEKLIF"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALDEPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALDEPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALCARKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALCARKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALCARUNVANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALCARUNVAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALACIKLAMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALACIKLAMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALACIKLAMA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALACIKLAMA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALACIKLAMA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALACIKLAMA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALACIKLAMA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALACIKLAMA3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALOZKOD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALOZKOD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALEBT0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALEBT0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALEBT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALEBT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALEBT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALEBT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALEBT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALEBT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALTOPBRMAGRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALTOPBRMAGR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALTOPAGRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALTOPAGR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALDURUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALDURUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALIPTALNEDENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALIPTALNEDEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALSIRKETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALSIRKET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARFIYATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARFIYAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARTUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARTUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARTERMINTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARTERMINTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARVADEGUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARVADEGUN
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
        Public ReadOnly Property SATTEKHARDOVKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARDOVKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARDOVKURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARDOVKUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARISKYUZ1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARISKYUZ1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARISKYUZ2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARISKYUZ2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARISKYUZ3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARISKYUZ3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARKDVYUZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARKDVYUZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARACIKLAMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARACIKLAMA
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
        Public ReadOnly Property SATTEKHARTESSEKLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARTESSEKLI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARKDVTUTARIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARKDVTUTARI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARKDVMATRAHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARKDVMATRAHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARINDTOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARINDTOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SATTEKHARGENTOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTEKHARGENTOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALTAKIPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALTAKIPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TALSATONTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALSATONTAR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SATTALEPTEKLIFRow
            Get
                Return CType(Me.Rows(index),SATTALEPTEKLIFRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SATTALEPTEKLIFRowChanging As SATTALEPTEKLIFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SATTALEPTEKLIFRowChanged As SATTALEPTEKLIFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SATTALEPTEKLIFRowDeleting As SATTALEPTEKLIFRowChangeEventHandler
        
    End Class
    
End Class
