Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SATTALEPDataTable
        Inherits Global.System.Data.TypedTableBase(Of SATTALEPRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SATTALEPRow
            Get
                Return CType(Me.Rows(index),SATTALEPRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SATTALEPRowChanging As SATTALEPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SATTALEPRowChanged As SATTALEPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SATTALEPRowDeleting As SATTALEPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SATTALEPRowDeleted As SATTALEPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSATTALEPRow(ByVal row As SATTALEPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSATTALEPRow( _
                    ByVal TALNO As String,  _
                    ByVal TALTAR As Date,  _
                    ByVal TALTALEPTAR As Date,  _
                    ByVal TALTALEPEDEN As String,  _
                    ByVal TALBIRIMAMIRI As String,  _
                    ByVal TALKODTIP As Integer,  _
                    ByVal TALSTKKOD As String,  _
                    ByVal TALSTKCINS As String,  _
                    ByVal TALMIKTAR As Decimal,  _
                    ByVal TALSTKBRM As String,  _
                    ByVal TALDEPO As String,  _
                    ByVal TALCARKOD As String,  _
                    ByVal TALCARUNVAN As String,  _
                    ByVal TALACIKLAMA As String,  _
                    ByVal TALEBT0 As Decimal,  _
                    ByVal TALEBT1 As Decimal,  _
                    ByVal TALEBT2 As Decimal,  _
                    ByVal TALEBT3 As Decimal,  _
                    ByVal TALTOPBRMAGR As Decimal,  _
                    ByVal TALTOPAGR As Decimal,  _
                    ByVal TALDURUM As String,  _
                    ByVal TALIPTALNEDEN As String,  _
                    ByVal TALID As String,  _
                    ByVal TALSIRKET As Integer,  _
                    ByVal TALACIKLAMA1 As String,  _
                    ByVal TALACIKLAMA2 As String,  _
                    ByVal TALACIKLAMA3 As String,  _
                    ByVal TALOZKOD1 As String,  _
                    ByVal TALTAKIPNO As String,  _
                    ByVal TALSATONTAR As Date) As SATTALEPRow
            Dim rowSATTALEPRow As SATTALEPRow = CType(Me.NewRow,SATTALEPRow)
            Dim columnValuesArray() As Object = New Object() {TALNO, TALTAR, TALTALEPTAR, TALTALEPEDEN, TALBIRIMAMIRI, TALKODTIP, TALSTKKOD, TALSTKCINS, TALMIKTAR, TALSTKBRM, TALDEPO, TALCARKOD, TALCARUNVAN, TALACIKLAMA, TALEBT0, TALEBT1, TALEBT2, TALEBT3, TALTOPBRMAGR, TALTOPAGR, TALDURUM, TALIPTALNEDEN, TALID, TALSIRKET, TALACIKLAMA1, TALACIKLAMA2, TALACIKLAMA3, TALOZKOD1, TALTAKIPNO, TALSATONTAR}
            rowSATTALEPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSATTALEPRow)
            Return rowSATTALEPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SATTALEPDataTable = CType(MyBase.Clone,SATTALEPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SATTALEPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTALNO = MyBase.Columns("TALNO")
            Me.columnTALTAR = MyBase.Columns("TALTAR")
            Me.columnTALTALEPTAR = MyBase.Columns("TALTALEPTAR")
            Me.columnTALTALEPEDEN = MyBase.Columns("TALTALEPEDEN")
            Me.columnTALBIRIMAMIRI = MyBase.Columns("TALBIRIMAMIRI")
            Me.columnTALKODTIP = MyBase.Columns("TALKODTIP")
            Me.columnTALSTKKOD = MyBase.Columns("TALSTKKOD")
            Me.columnTALSTKCINS = MyBase.Columns("TALSTKCINS")
            Me.columnTALMIKTAR = MyBase.Columns("TALMIKTAR")
            Me.columnTALSTKBRM = MyBase.Columns("TALSTKBRM")
            Me.columnTALDEPO = MyBase.Columns("TALDEPO")
            Me.columnTALCARKOD = MyBase.Columns("TALCARKOD")
            Me.columnTALCARUNVAN = MyBase.Columns("TALCARUNVAN")
            Me.columnTALACIKLAMA = MyBase.Columns("TALACIKLAMA")
            Me.columnTALEBT0 = MyBase.Columns("TALEBT0")
            Me.columnTALEBT1 = MyBase.Columns("TALEBT1")
            Me.columnTALEBT2 = MyBase.Columns("TALEBT2")
            Me.columnTALEBT3 = MyBase.Columns("TALEBT3")
            Me.columnTALTOPBRMAGR = MyBase.Columns("TALTOPBRMAGR")
            Me.columnTALTOPAGR = MyBase.Columns("TALTOPAGR")
            Me.columnTALDURUM = MyBase.Columns("TALDURUM")
            Me.columnTALIPTALNEDEN = MyBase.Columns("TALIPTALNEDEN")
            Me.columnTALID = MyBase.Columns("TALID")
            Me.columnTALSIRKET = MyBase.Columns("TALSIRKET")
            Me.columnTALACIKLAMA1 = MyBase.Columns("TALACIKLAMA1")
            Me.columnTALACIKLAMA2 = MyBase.Columns("TALACIKLAMA2")
            Me.columnTALACIKLAMA3 = MyBase.Columns("TALACIKLAMA3")
            Me.columnTALOZKOD1 = MyBase.Columns("TALOZKOD1")
            Me.columnTALTAKIPNO = MyBase.Columns("TALTAKIPNO")
            Me.columnTALSATONTAR = MyBase.Columns("TALSATONTAR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTALNO = New Global.System.Data.DataColumn("TALNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALNO)
            Me.columnTALTAR = New Global.System.Data.DataColumn("TALTAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALTAR)
            Me.columnTALTALEPTAR = New Global.System.Data.DataColumn("TALTALEPTAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALTALEPTAR)
            Me.columnTALTALEPEDEN = New Global.System.Data.DataColumn("TALTALEPEDEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALTALEPEDEN)
            Me.columnTALBIRIMAMIRI = New Global.System.Data.DataColumn("TALBIRIMAMIRI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALBIRIMAMIRI)
            Me.columnTALKODTIP = New Global.System.Data.DataColumn("TALKODTIP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALKODTIP)
            Me.columnTALSTKKOD = New Global.System.Data.DataColumn("TALSTKKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALSTKKOD)
            Me.columnTALSTKCINS = New Global.System.Data.DataColumn("TALSTKCINS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALSTKCINS)
            Me.columnTALMIKTAR = New Global.System.Data.DataColumn("TALMIKTAR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALMIKTAR)
            Me.columnTALSTKBRM = New Global.System.Data.DataColumn("TALSTKBRM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALSTKBRM)
            Me.columnTALDEPO = New Global.System.Data.DataColumn("TALDEPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALDEPO)
            Me.columnTALCARKOD = New Global.System.Data.DataColumn("TALCARKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALCARKOD)
            Me.columnTALCARUNVAN = New Global.System.Data.DataColumn("TALCARUNVAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALCARUNVAN)
            Me.columnTALACIKLAMA = New Global.System.Data.DataColumn("TALACIKLAMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALACIKLAMA)
            Me.columnTALEBT0 = New Global.System.Data.DataColumn("TALEBT0", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALEBT0)
            Me.columnTALEBT1 = New Global.System.Data.DataColumn("TALEBT1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALEBT1)
            Me.columnTALEBT2 = New Global.System.Data.DataColumn("TALEBT2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALEBT2)
            Me.columnTALEBT3 = New Global.System.Data.DataColumn("TALEBT3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALEBT3)
            Me.columnTALTOPBRMAGR = New Global.System.Data.DataColumn("TALTOPBRMAGR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALTOPBRMAGR)
            Me.columnTALTOPAGR = New Global.System.Data.DataColumn("TALTOPAGR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALTOPAGR)
            Me.columnTALDURUM = New Global.System.Data.DataColumn("TALDURUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALDURUM)
            Me.columnTALIPTALNEDEN = New Global.System.Data.DataColumn("TALIPTALNEDEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALIPTALNEDEN)
            Me.columnTALID = New Global.System.Data.DataColumn("TALID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALID)
            Me.columnTALSIRKET = New Global.System.Data.DataColumn("TALSIRKET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALSIRKET)
            Me.columnTALACIKLAMA1 = New Global.System.Data.DataColumn("TALACIKLAMA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALACIKLAMA1)
            Me.columnTALACIKLAMA2 = New Global.System.Data.DataColumn("TALACIKLAMA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALACIKLAMA2)
            Me.columnTALACIKLAMA3 = New Global.System.Data.DataColumn("TALACIKLAMA3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALACIKLAMA3)
            Me.columnTALOZKOD1 = New Global.System.Data.DataColumn("TALOZKOD1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALOZKOD1)
            Me.columnTALTAKIPNO = New Global.System.Data.DataColumn("TALTAKIPNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALTAKIPNO)
            Me.columnTALSATONTAR = New Global.System.Data.DataColumn("TALSATONTAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALSATONTAR)
            Me.columnTALNO.Caption = "Talep No"
            Me.columnTALTAR.Caption = "Talep Tarihi"
            Me.columnTALTALEPTAR.Caption = "Talep Edilen Tarih"
            Me.columnTALTALEPEDEN.Caption = "Talep Eden"
            Me.columnTALBIRIMAMIRI.Caption = "Talep Eden Birim Amiri"
            Me.columnTALKODTIP.Caption = "Kod Tipi"
            Me.columnTALSTKKOD.Caption = "Kart Kodu"
            Me.columnTALSTKCINS.Caption = "Kart Cinsi"
            Me.columnTALMIKTAR.Caption = "Talep Edilen Miktar"
            Me.columnTALSTKBRM.Caption = "Birim"
            Me.columnTALDEPO.Caption = "Ana Depo"
            Me.columnTALCARKOD.Caption = "Müşteri Kodu"
            Me.columnTALCARUNVAN.Caption = "Müşteri Ünvanı"
            Me.columnTALCARUNVAN.MaxLength = 80
            Me.columnTALACIKLAMA.Caption = "Açıklama"
            Me.columnTALEBT0.Caption = "Ebat 1"
            Me.columnTALEBT1.Caption = "Ebat 2"
            Me.columnTALEBT2.Caption = "Ebat 3"
            Me.columnTALEBT3.Caption = "Ebat 4"
            Me.columnTALTOPBRMAGR.Caption = "Birim Ağırlığı"
            Me.columnTALTOPAGR.Caption = "Toplam Ağırlık"
            Me.columnTALDURUM.Caption = "Durumu"
            Me.columnTALIPTALNEDEN.Caption = "Red Nedeni"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSATTALEPRow() As SATTALEPRow
            Return CType(Me.NewRow,SATTALEPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SATTALEPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SATTALEPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SATTALEPRowChangedEvent) Is Nothing) Then
                RaiseEvent SATTALEPRowChanged(Me, New SATTALEPRowChangeEvent(CType(e.Row,SATTALEPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SATTALEPRowChangingEvent) Is Nothing) Then
                RaiseEvent SATTALEPRowChanging(Me, New SATTALEPRowChangeEvent(CType(e.Row,SATTALEPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SATTALEPRowDeletedEvent) Is Nothing) Then
                RaiseEvent SATTALEPRowDeleted(Me, New SATTALEPRowChangeEvent(CType(e.Row,SATTALEPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SATTALEPRowDeletingEvent) Is Nothing) Then
                RaiseEvent SATTALEPRowDeleting(Me, New SATTALEPRowChangeEvent(CType(e.Row,SATTALEPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSATTALEPRow(ByVal row As SATTALEPRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
