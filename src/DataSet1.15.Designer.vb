Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SATTALEPTEKLIFDataTable
        Inherits Global.System.Data.TypedTableBase(Of SATTALEPTEKLIFRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SATTALEPTEKLIFRowDeleted As SATTALEPTEKLIFRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSATTALEPTEKLIFRow(ByVal row As SATTALEPTEKLIFRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSATTALEPTEKLIFRow( _
                    ByVal TALNO As String,  _
                    ByVal TALTAR As Date,  _
                    ByVal TALTALEPTAR As Date,  _
                    ByVal TALTALEPEDEN As String,  _
                    ByVal TALBIRIMAMIRI As String,  _
                    ByVal TALKODTIP As String,  _
                    ByVal TALSTKKOD As String,  _
                    ByVal TALSTKCINS As String,  _
                    ByVal TALMIKTAR As Decimal,  _
                    ByVal TALSTKBRM As String,  _
                    ByVal TALDEPO As String,  _
                    ByVal TALCARKOD As String,  _
                    ByVal TALCARUNVAN As String,  _
                    ByVal TALACIKLAMA As String,  _
                    ByVal TALACIKLAMA1 As String,  _
                    ByVal TALACIKLAMA2 As String,  _
                    ByVal TALACIKLAMA3 As String,  _
                    ByVal TALOZKOD1 As String,  _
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
                    ByVal SATTEKHARFIYAT As Decimal,  _
                    ByVal SATTEKHARTUTAR As Decimal,  _
                    ByVal SATTEKHARTERMINTAR As Date,  _
                    ByVal SATTEKHARVADEGUN As Integer,  _
                    ByVal SATTEKHARVADETAR As Date,  _
                    ByVal SATTEKHARDOVKOD As String,  _
                    ByVal SATTEKHARDOVKUR As Decimal,  _
                    ByVal SATTEKHARISKYUZ1 As Decimal,  _
                    ByVal SATTEKHARISKYUZ2 As Decimal,  _
                    ByVal SATTEKHARISKYUZ3 As Decimal,  _
                    ByVal SATTEKHARKDVYUZ As Decimal,  _
                    ByVal SATTEKHARACIKLAMA As String,  _
                    ByVal SATTEKHARODEMESEKLI As String,  _
                    ByVal SATTEKHARTESSEKLI As String,  _
                    ByVal SATTEKHARKDVTUTARI As String,  _
                    ByVal SATTEKHARKDVMATRAHI As String,  _
                    ByVal SATTEKHARINDTOP As String,  _
                    ByVal SATTEKHARGENTOP As String,  _
                    ByVal TALTAKIPNO As String,  _
                    ByVal TALSATONTAR As Date) As SATTALEPTEKLIFRow
            Dim rowSATTALEPTEKLIFRow As SATTALEPTEKLIFRow = CType(Me.NewRow,SATTALEPTEKLIFRow)
            Dim columnValuesArray() As Object = New Object() {TALNO, TALTAR, TALTALEPTAR, TALTALEPEDEN, TALBIRIMAMIRI, TALKODTIP, TALSTKKOD, TALSTKCINS, TALMIKTAR, TALSTKBRM, TALDEPO, TALCARKOD, TALCARUNVAN, TALACIKLAMA, TALACIKLAMA1, TALACIKLAMA2, TALACIKLAMA3, TALOZKOD1, TALEBT0, TALEBT1, TALEBT2, TALEBT3, TALTOPBRMAGR, TALTOPAGR, TALDURUM, TALIPTALNEDEN, TALID, TALSIRKET, SATTEKHARFIYAT, SATTEKHARTUTAR, SATTEKHARTERMINTAR, SATTEKHARVADEGUN, SATTEKHARVADETAR, SATTEKHARDOVKOD, SATTEKHARDOVKUR, SATTEKHARISKYUZ1, SATTEKHARISKYUZ2, SATTEKHARISKYUZ3, SATTEKHARKDVYUZ, SATTEKHARACIKLAMA, SATTEKHARODEMESEKLI, SATTEKHARTESSEKLI, SATTEKHARKDVTUTARI, SATTEKHARKDVMATRAHI, SATTEKHARINDTOP, SATTEKHARGENTOP, TALTAKIPNO, TALSATONTAR}
            rowSATTALEPTEKLIFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSATTALEPTEKLIFRow)
            Return rowSATTALEPTEKLIFRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SATTALEPTEKLIFDataTable = CType(MyBase.Clone,SATTALEPTEKLIFDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SATTALEPTEKLIFDataTable()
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
            Me.columnTALACIKLAMA1 = MyBase.Columns("TALACIKLAMA1")
            Me.columnTALACIKLAMA2 = MyBase.Columns("TALACIKLAMA2")
            Me.columnTALACIKLAMA3 = MyBase.Columns("TALACIKLAMA3")
            Me.columnTALOZKOD1 = MyBase.Columns("TALOZKOD1")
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
            Me.columnSATTEKHARFIYAT = MyBase.Columns("SATTEKHARFIYAT")
            Me.columnSATTEKHARTUTAR = MyBase.Columns("SATTEKHARTUTAR")
            Me.columnSATTEKHARTERMINTAR = MyBase.Columns("SATTEKHARTERMINTAR")
            Me.columnSATTEKHARVADEGUN = MyBase.Columns("SATTEKHARVADEGUN")
            Me.columnSATTEKHARVADETAR = MyBase.Columns("SATTEKHARVADETAR")
            Me.columnSATTEKHARDOVKOD = MyBase.Columns("SATTEKHARDOVKOD")
            Me.columnSATTEKHARDOVKUR = MyBase.Columns("SATTEKHARDOVKUR")
            Me.columnSATTEKHARISKYUZ1 = MyBase.Columns("SATTEKHARISKYUZ1")
            Me.columnSATTEKHARISKYUZ2 = MyBase.Columns("SATTEKHARISKYUZ2")
            Me.columnSATTEKHARISKYUZ3 = MyBase.Columns("SATTEKHARISKYUZ3")
            Me.columnSATTEKHARKDVYUZ = MyBase.Columns("SATTEKHARKDVYUZ")
            Me.columnSATTEKHARACIKLAMA = MyBase.Columns("SATTEKHARACIKLAMA")
            Me.columnSATTEKHARODEMESEKLI = MyBase.Columns("SATTEKHARODEMESEKLI")
            Me.columnSATTEKHARTESSEKLI = MyBase.Columns("SATTEKHARTESSEKLI")
            Me.columnSATTEKHARKDVTUTARI = MyBase.Columns("SATTEKHARKDVTUTARI")
            Me.columnSATTEKHARKDVMATRAHI = MyBase.Columns("SATTEKHARKDVMATRAHI")
            Me.columnSATTEKHARINDTOP = MyBase.Columns("SATTEKHARINDTOP")
            Me.columnSATTEKHARGENTOP = MyBase.Columns("SATTEKHARGENTOP")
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
            Me.columnTALKODTIP = New Global.System.Data.DataColumn("TALKODTIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnTALACIKLAMA1 = New Global.System.Data.DataColumn("TALACIKLAMA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALACIKLAMA1)
            Me.columnTALACIKLAMA2 = New Global.System.Data.DataColumn("TALACIKLAMA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALACIKLAMA2)
            Me.columnTALACIKLAMA3 = New Global.System.Data.DataColumn("TALACIKLAMA3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALACIKLAMA3)
            Me.columnTALOZKOD1 = New Global.System.Data.DataColumn("TALOZKOD1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALOZKOD1)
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
            Me.columnSATTEKHARFIYAT = New Global.System.Data.DataColumn("SATTEKHARFIYAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARFIYAT)
            Me.columnSATTEKHARTUTAR = New Global.System.Data.DataColumn("SATTEKHARTUTAR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARTUTAR)
            Me.columnSATTEKHARTERMINTAR = New Global.System.Data.DataColumn("SATTEKHARTERMINTAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARTERMINTAR)
            Me.columnSATTEKHARVADEGUN = New Global.System.Data.DataColumn("SATTEKHARVADEGUN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARVADEGUN)
            Me.columnSATTEKHARVADETAR = New Global.System.Data.DataColumn("SATTEKHARVADETAR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARVADETAR)
            Me.columnSATTEKHARDOVKOD = New Global.System.Data.DataColumn("SATTEKHARDOVKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARDOVKOD)
            Me.columnSATTEKHARDOVKUR = New Global.System.Data.DataColumn("SATTEKHARDOVKUR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARDOVKUR)
            Me.columnSATTEKHARISKYUZ1 = New Global.System.Data.DataColumn("SATTEKHARISKYUZ1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARISKYUZ1)
            Me.columnSATTEKHARISKYUZ2 = New Global.System.Data.DataColumn("SATTEKHARISKYUZ2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARISKYUZ2)
            Me.columnSATTEKHARISKYUZ3 = New Global.System.Data.DataColumn("SATTEKHARISKYUZ3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARISKYUZ3)
            Me.columnSATTEKHARKDVYUZ = New Global.System.Data.DataColumn("SATTEKHARKDVYUZ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARKDVYUZ)
            Me.columnSATTEKHARACIKLAMA = New Global.System.Data.DataColumn("SATTEKHARACIKLAMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARACIKLAMA)
            Me.columnSATTEKHARODEMESEKLI = New Global.System.Data.DataColumn("SATTEKHARODEMESEKLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARODEMESEKLI)
            Me.columnSATTEKHARTESSEKLI = New Global.System.Data.DataColumn("SATTEKHARTESSEKLI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARTESSEKLI)
            Me.columnSATTEKHARKDVTUTARI = New Global.System.Data.DataColumn("SATTEKHARKDVTUTARI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARKDVTUTARI)
            Me.columnSATTEKHARKDVMATRAHI = New Global.System.Data.DataColumn("SATTEKHARKDVMATRAHI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARKDVMATRAHI)
            Me.columnSATTEKHARINDTOP = New Global.System.Data.DataColumn("SATTEKHARINDTOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARINDTOP)
            Me.columnSATTEKHARGENTOP = New Global.System.Data.DataColumn("SATTEKHARGENTOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTEKHARGENTOP)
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
        Public Function NewSATTALEPTEKLIFRow() As SATTALEPTEKLIFRow
            Return CType(Me.NewRow,SATTALEPTEKLIFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SATTALEPTEKLIFRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SATTALEPTEKLIFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SATTALEPTEKLIFRowChanged(Me, New SATTALEPTEKLIFRowChangeEvent(CType(e.Row,SATTALEPTEKLIFRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SATTALEPTEKLIFRowChanging(Me, New SATTALEPTEKLIFRowChangeEvent(CType(e.Row,SATTALEPTEKLIFRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SATTALEPTEKLIFRowDeleted(Me, New SATTALEPTEKLIFRowChangeEvent(CType(e.Row,SATTALEPTEKLIFRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SATTALEPTEKLIFRowDeleting(Me, New SATTALEPTEKLIFRowChangeEvent(CType(e.Row,SATTALEPTEKLIFRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSATTALEPTEKLIFRow(ByVal row As SATTALEPTEKLIFRow)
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
            attribute2.FixedValue = "SATTALEPTEKLIFDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class teklifRow
        Inherits Global.System.Data.DataRow
        
        Private tableteklif As teklifDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableteklif = CType(Me.Table,teklifDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEKHARGENISLIK() As String
            Get
                Try 
                    Return CType(Me(Me.tableteklif.TEKHARGENISLIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKHARGENISLIK' in table 'teklif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableteklif.TEKHARGENISLIKColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
