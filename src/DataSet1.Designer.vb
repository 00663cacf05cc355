Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableteklif As teklifDataTable
    
    Private tablesiparis_etiket2 As siparis_etiket2DataTable
    
    Private tablesatinalma_siparisi As satinalma_siparisiDataTable
    
    Private tableBaBs As BaBsDataTable
    
    Private tablesatinalma_teklifi As satinalma_teklifiDataTable
    
    Private tablesatinalma_teklifi2 As satinalma_teklifi2DataTable
    
    Private tableSATTEKHARKARSILASTIR As SATTEKHARKARSILASTIRDataTable
    
    Private tableSATTEKHARKARSILASTIR2 As SATTEKHARKARSILASTIR2DataTable
    
    Private tabledepo_fisi As depo_fisiDataTable
    
    Private tableParcaSacCikis As ParcaSacCikisDataTable
    
    Private tableSatinAlmaFiyat As SatinAlmaFiyatDataTable
    
    Private tableSATTALEP As SATTALEPDataTable
    
    Private tableSATTALEPTEKLIF As SATTALEPTEKLIFDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("teklif")) Is Nothing) Then
                MyBase.Tables.Add(New teklifDataTable(ds.Tables("teklif")))
            End If
            If (Not (ds.Tables("siparis_etiket2")) Is Nothing) Then
                MyBase.Tables.Add(New siparis_etiket2DataTable(ds.Tables("siparis_etiket2")))
            End If
            If (Not (ds.Tables("satinalma_siparisi")) Is Nothing) Then
                MyBase.Tables.Add(New satinalma_siparisiDataTable(ds.Tables("satinalma_siparisi")))
            End If
            If (Not (ds.Tables("BaBs")) Is Nothing) Then
                MyBase.Tables.Add(New BaBsDataTable(ds.Tables("BaBs")))
            End If
            If (Not (ds.Tables("satinalma_teklifi")) Is Nothing) Then
                MyBase.Tables.Add(New satinalma_teklifiDataTable(ds.Tables("satinalma_teklifi")))
            End If
            If (Not (ds.Tables("satinalma_teklifi2")) Is Nothing) Then
                MyBase.Tables.Add(New satinalma_teklifi2DataTable(ds.Tables("satinalma_teklifi2")))
            End If
            If (Not (ds.Tables("SATTEKHARKARSILASTIR")) Is Nothing) Then
                MyBase.Tables.Add(New SATTEKHARKARSILASTIRDataTable(ds.Tables("SATTEKHARKARSILASTIR")))
            End If
            If (Not (ds.Tables("SATTEKHARKARSILASTIR2")) Is Nothing) Then
                MyBase.Tables.Add(New SATTEKHARKARSILASTIR2DataTable(ds.Tables("SATTEKHARKARSILASTIR2")))
            End If
            If (Not (ds.Tables("depo_fisi")) Is Nothing) Then
                MyBase.Tables.Add(New depo_fisiDataTable(ds.Tables("depo_fisi")))
            End If
            If (Not (ds.Tables("ParcaSacCikis")) Is Nothing) Then
                MyBase.Tables.Add(New ParcaSacCikisDataTable(ds.Tables("ParcaSacCikis")))
            End If
            If (Not (ds.Tables("SatinAlmaFiyat")) Is Nothing) Then
                MyBase.Tables.Add(New SatinAlmaFiyatDataTable(ds.Tables("SatinAlmaFiyat")))
            End If
            If (Not (ds.Tables("SATTALEP")) Is Nothing) Then
                MyBase.Tables.Add(New SATTALEPDataTable(ds.Tables("SATTALEP")))
            End If
            If (Not (ds.Tables("SATTALEPTEKLIF")) Is Nothing) Then
                MyBase.Tables.Add(New SATTALEPTEKLIFDataTable(ds.Tables("SATTALEPTEKLIF")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property teklif() As teklifDataTable
        Get
            Return Me.tableteklif
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property siparis_etiket2() As siparis_etiket2DataTable
        Get
            Return Me.tablesiparis_etiket2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property satinalma_siparisi() As satinalma_siparisiDataTable
        Get
            Return Me.tablesatinalma_siparisi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BaBs() As BaBsDataTable
        Get
            Return Me.tableBaBs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property satinalma_teklifi() As satinalma_teklifiDataTable
        Get
            Return Me.tablesatinalma_teklifi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property satinalma_teklifi2() As satinalma_teklifi2DataTable
        Get
            Return Me.tablesatinalma_teklifi2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SATTEKHARKARSILASTIR() As SATTEKHARKARSILASTIRDataTable
        Get
            Return Me.tableSATTEKHARKARSILASTIR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SATTEKHARKARSILASTIR2() As SATTEKHARKARSILASTIR2DataTable
        Get
            Return Me.tableSATTEKHARKARSILASTIR2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property depo_fisi() As depo_fisiDataTable
        Get
            Return Me.tabledepo_fisi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ParcaSacCikis() As ParcaSacCikisDataTable
        Get
            Return Me.tableParcaSacCikis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SatinAlmaFiyat() As SatinAlmaFiyatDataTable
        Get
            Return Me.tableSatinAlmaFiyat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SATTALEP() As SATTALEPDataTable
        Get
            Return Me.tableSATTALEP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SATTALEPTEKLIF() As SATTALEPTEKLIFDataTable
        Get
            Return Me.tableSATTALEPTEKLIF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("teklif")) Is Nothing) Then
                MyBase.Tables.Add(New teklifDataTable(ds.Tables("teklif")))
            End If
            If (Not (ds.Tables("siparis_etiket2")) Is Nothing) Then
                MyBase.Tables.Add(New siparis_etiket2DataTable(ds.Tables("siparis_etiket2")))
            End If
            If (Not (ds.Tables("satinalma_siparisi")) Is Nothing) Then
                MyBase.Tables.Add(New satinalma_siparisiDataTable(ds.Tables("satinalma_siparisi")))
            End If
            If (Not (ds.Tables("BaBs")) Is Nothing) Then
                MyBase.Tables.Add(New BaBsDataTable(ds.Tables("BaBs")))
            End If
            If (Not (ds.Tables("satinalma_teklifi")) Is Nothing) Then
                MyBase.Tables.Add(New satinalma_teklifiDataTable(ds.Tables("satinalma_teklifi")))
            End If
            If (Not (ds.Tables("satinalma_teklifi2")) Is Nothing) Then
                MyBase.Tables.Add(New satinalma_teklifi2DataTable(ds.Tables("satinalma_teklifi2")))
            End If
            If (Not (ds.Tables("SATTEKHARKARSILASTIR")) Is Nothing) Then
                MyBase.Tables.Add(New SATTEKHARKARSILASTIRDataTable(ds.Tables("SATTEKHARKARSILASTIR")))
            End If
            If (Not (ds.Tables("SATTEKHARKARSILASTIR2")) Is Nothing) Then
                MyBase.Tables.Add(New SATTEKHARKARSILASTIR2DataTable(ds.Tables("SATTEKHARKARSILASTIR2")))
            End If
            If (Not (ds.Tables("depo_fisi")) Is Nothing) Then
                MyBase.Tables.Add(New depo_fisiDataTable(ds.Tables("depo_fisi")))
            End If
            If (Not (ds.Tables("ParcaSacCikis")) Is Nothing) Then
                MyBase.Tables.Add(New ParcaSacCikisDataTable(ds.Tables("ParcaSacCikis")))
            End If
            If (Not (ds.Tables("SatinAlmaFiyat")) Is Nothing) Then
                MyBase.Tables.Add(New SatinAlmaFiyatDataTable(ds.Tables("SatinAlmaFiyat")))
            End If
            If (Not (ds.Tables("SATTALEP")) Is Nothing) Then
                MyBase.Tables.Add(New SATTALEPDataTable(ds.Tables("SATTALEP")))
            End If
            If (Not (ds.Tables("SATTALEPTEKLIF")) Is Nothing) Then
                MyBase.Tables.Add(New SATTALEPTEKLIFDataTable(ds.Tables("SATTALEPTEKLIF")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableteklif = CType(MyBase.Tables("teklif"),teklifDataTable)
        If (initTable = true) Then
            If (Not (Me.tableteklif) Is Nothing) Then
                Me.tableteklif.InitVars
            End If
        End If
        Me.tablesiparis_etiket2 = CType(MyBase.Tables("siparis_etiket2"),siparis_etiket2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesiparis_etiket2) Is Nothing) Then
                Me.tablesiparis_etiket2.InitVars
            End If
        End If
        Me.tablesatinalma_siparisi = CType(MyBase.Tables("satinalma_siparisi"),satinalma_siparisiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesatinalma_siparisi) Is Nothing) Then
                Me.tablesatinalma_siparisi.InitVars
            End If
        End If
        Me.tableBaBs = CType(MyBase.Tables("BaBs"),BaBsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBaBs) Is Nothing) Then
                Me.tableBaBs.InitVars
            End If
        End If
        Me.tablesatinalma_teklifi = CType(MyBase.Tables("satinalma_teklifi"),satinalma_teklifiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesatinalma_teklifi) Is Nothing) Then
                Me.tablesatinalma_teklifi.InitVars
            End If
        End If
        Me.tablesatinalma_teklifi2 = CType(MyBase.Tables("satinalma_teklifi2"),satinalma_teklifi2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesatinalma_teklifi2) Is Nothing) Then
                Me.tablesatinalma_teklifi2.InitVars
            End If
        End If
        Me.tableSATTEKHARKARSILASTIR = CType(MyBase.Tables("SATTEKHARKARSILASTIR"),SATTEKHARKARSILASTIRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSATTEKHARKARSILASTIR) Is Nothing) Then
                Me.tableSATTEKHARKARSILASTIR.InitVars
            End If
        End If
        Me.tableSATTEKHARKARSILASTIR2 = CType(MyBase.Tables("SATTEKHARKARSILASTIR2"),SATTEKHARKARSILASTIR2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSATTEKHARKARSILASTIR2) Is Nothing) Then
                Me.tableSATTEKHARKARSILASTIR2.InitVars
            End If
        End If
        Me.tabledepo_fisi = CType(MyBase.Tables("depo_fisi"),depo_fisiDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledepo_fisi) Is Nothing) Then
                Me.tabledepo_fisi.InitVars
            End If
        End If
        Me.tableParcaSacCikis = CType(MyBase.Tables("ParcaSacCikis"),ParcaSacCikisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParcaSacCikis) Is Nothing) Then
                Me.tableParcaSacCikis.InitVars
            End If
        End If
        Me.tableSatinAlmaFiyat = CType(MyBase.Tables("SatinAlmaFiyat"),SatinAlmaFiyatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSatinAlmaFiyat) Is Nothing) Then
                Me.tableSatinAlmaFiyat.InitVars
            End If
        End If
        Me.tableSATTALEP = CType(MyBase.Tables("SATTALEP"),SATTALEPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSATTALEP) Is Nothing) Then
                Me.tableSATTALEP.InitVars
            End If
        End If
        Me.tableSATTALEPTEKLIF = CType(MyBase.Tables("SATTALEPTEKLIF"),SATTALEPTEKLIFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSATTALEPTEKLIF) Is Nothing) Then
                Me.tableSATTALEPTEKLIF.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableteklif = New teklifDataTable()
        MyBase.Tables.Add(Me.tableteklif)
        Me.tablesiparis_etiket2 = New siparis_etiket2DataTable()
        MyBase.Tables.Add(Me.tablesiparis_etiket2)
        Me.tablesatinalma_siparisi = New satinalma_siparisiDataTable()
        MyBase.Tables.Add(Me.tablesatinalma_siparisi)
        Me.tableBaBs = New BaBsDataTable()
        MyBase.Tables.Add(Me.tableBaBs)
        Me.tablesatinalma_teklifi = New satinalma_teklifiDataTable()
        MyBase.Tables.Add(Me.tablesatinalma_teklifi)
        Me.tablesatinalma_teklifi2 = New satinalma_teklifi2DataTable()
        MyBase.Tables.Add(Me.tablesatinalma_teklifi2)
        Me.tableSATTEKHARKARSILASTIR = New SATTEKHARKARSILASTIRDataTable()
        MyBase.Tables.Add(Me.tableSATTEKHARKARSILASTIR)
        Me.tableSATTEKHARKARSILASTIR2 = New SATTEKHARKARSILASTIR2DataTable()
        MyBase.Tables.Add(Me.tableSATTEKHARKARSILASTIR2)
        Me.tabledepo_fisi = New depo_fisiDataTable()
        MyBase.Tables.Add(Me.tabledepo_fisi)
        Me.tableParcaSacCikis = New ParcaSacCikisDataTable()
        MyBase.Tables.Add(Me.tableParcaSacCikis)
        Me.tableSatinAlmaFiyat = New SatinAlmaFiyatDataTable()
        MyBase.Tables.Add(Me.tableSatinAlmaFiyat)
        Me.tableSATTALEP = New SATTALEPDataTable()
        MyBase.Tables.Add(Me.tableSATTALEP)
        Me.tableSATTALEPTEKLIF = New SATTALEPTEKLIFDataTable()
        MyBase.Tables.Add(Me.tableSATTALEPTEKLIF)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeteklif() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesiparis_etiket2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesatinalma_siparisi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBaBs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesatinalma_teklifi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializesatinalma_teklifi2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSATTEKHARKARSILASTIR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSATTEKHARKARSILASTIR2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedepo_fisi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeParcaSacCikis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSatinAlmaFiyat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSATTALEP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSATTALEPTEKLIF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
