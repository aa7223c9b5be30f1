Namespace Business
<Global.System.Serializable(),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("VerlofkaartReportDataSet"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")>  _
Partial Public Class VerlofkaartReportDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableMonthView As MonthViewDataTable
    
    Private tableKaart As KaartDataTable
    
    Private tableMutatie As MutatieDataTable
    
    Private tableVervaldatum As VervaldatumDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MonthView() As MonthViewDataTable
        Get
            Return Me.tableMonthView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Kaart() As KaartDataTable
        Get
            Return Me.tableKaart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Mutatie() As MutatieDataTable
        Get
            Return Me.tableMutatie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Vervaldatum() As VervaldatumDataTable
        Get
            Return Me.tableVervaldatum
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "VerlofkaartReportDataSet"
        Me.tableMonthView = New MonthViewDataTable()
        MyBase.Tables.Add(Me.tableMonthView)
        Me.tableKaart = New KaartDataTable()
        MyBase.Tables.Add(Me.tableKaart)
        Me.tableMutatie = New MutatieDataTable()
        MyBase.Tables.Add(Me.tableMutatie)
        Me.tableVervaldatum = New VervaldatumDataTable()
        MyBase.Tables.Add(Me.tableVervaldatum)
        Me.Relations.Add("Kaart_MonthView", Me.tableKaart.Columns("WerknemerId"), Me.tableMonthView.Columns("WerknemerId"), false)
        Me.Relations.Add("Kaart_Mutatie", Me.tableKaart.Columns("WerknemerId"), Me.tableMutatie.Columns("WerknemerId"), false)
        Me.Relations.Add("Kaart_Vervaldatum", Me.tableKaart.Columns("WerknemerId"), Me.tableVervaldatum.Columns("WerknemerId"), false)
    End Sub
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MonthViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of MonthViewRow)
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnMonth As Global.System.Data.DataColumn
        
        Private columnMonthName1 As Global.System.Data.DataColumn
        
        Private columnMonthName2 As Global.System.Data.DataColumn
        
        Private column1 As Global.System.Data.DataColumn
        
        Private column2 As Global.System.Data.DataColumn
        
        Private column3 As Global.System.Data.DataColumn
        
        Private column4 As Global.System.Data.DataColumn
        
        Private column5 As Global.System.Data.DataColumn
        
        Private column6 As Global.System.Data.DataColumn
        
        Private column7 As Global.System.Data.DataColumn
        
        Private column8 As Global.System.Data.DataColumn
        
        Private column9 As Global.System.Data.DataColumn
        
        Private column10 As Global.System.Data.DataColumn
        
        Private column11 As Global.System.Data.DataColumn
        
        Private column12 As Global.System.Data.DataColumn
        
        Private column13 As Global.System.Data.DataColumn
        
        Private column14 As Global.System.Data.DataColumn
        
        Private column15 As Global.System.Data.DataColumn
        
        Private column16 As Global.System.Data.DataColumn
        
        Private column17 As Global.System.Data.DataColumn
        
        Private column18 As Global.System.Data.DataColumn
        
        Private column19 As Global.System.Data.DataColumn
        
        Private column20 As Global.System.Data.DataColumn
        
        Private column21 As Global.System.Data.DataColumn
        
        Private column22 As Global.System.Data.DataColumn
        
        Private column23 As Global.System.Data.DataColumn
        
        Private column24 As Global.System.Data.DataColumn
        
        Private column25 As Global.System.Data.DataColumn
        
        Private column26 As Global.System.Data.DataColumn
        
        Private column27 As Global.System.Data.DataColumn
        
        Private column28 As Global.System.Data.DataColumn
        
        Private column29 As Global.System.Data.DataColumn
        
        Private column30 As Global.System.Data.DataColumn
        
        Private column31 As Global.System.Data.DataColumn
        
        Private columnTotaalMaand As Global.System.Data.DataColumn
        
        Private columnSaldoUren As Global.System.Data.DataColumn
        
        Private columnSaldoDagen As Global.System.Data.DataColumn
        
        Private columnWerknemerId As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnYear = MyBase.Columns("Year")
            Me.columnMonth = MyBase.Columns("Month")
            Me.columnMonthName1 = MyBase.Columns("MonthName1")
            Me.columnMonthName2 = MyBase.Columns("MonthName2")
            Me.column1 = MyBase.Columns("1")
            Me.column2 = MyBase.Columns("2")
            Me.column3 = MyBase.Columns("3")
            Me.column4 = MyBase.Columns("4")
            Me.column5 = MyBase.Columns("5")
            Me.column6 = MyBase.Columns("6")
            Me.column7 = MyBase.Columns("7")
            Me.column8 = MyBase.Columns("8")
            Me.column9 = MyBase.Columns("9")
            Me.column10 = MyBase.Columns("10")
            Me.column11 = MyBase.Columns("11")
            Me.column12 = MyBase.Columns("12")
            Me.column13 = MyBase.Columns("13")
            Me.column14 = MyBase.Columns("14")
            Me.column15 = MyBase.Columns("15")
            Me.column16 = MyBase.Columns("16")
            Me.column17 = MyBase.Columns("17")
            Me.column18 = MyBase.Columns("18")
            Me.column19 = MyBase.Columns("19")
            Me.column20 = MyBase.Columns("20")
            Me.column21 = MyBase.Columns("21")
            Me.column22 = MyBase.Columns("22")
            Me.column23 = MyBase.Columns("23")
            Me.column24 = MyBase.Columns("24")
            Me.column25 = MyBase.Columns("25")
            Me.column26 = MyBase.Columns("26")
            Me.column27 = MyBase.Columns("27")
            Me.column28 = MyBase.Columns("28")
            Me.column29 = MyBase.Columns("29")
            Me.column30 = MyBase.Columns("30")
            Me.column31 = MyBase.Columns("31")
            Me.columnTotaalMaand = MyBase.Columns("TotaalMaand")
            Me.columnSaldoUren = MyBase.Columns("SaldoUren")
            Me.columnSaldoDagen = MyBase.Columns("SaldoDagen")
            Me.columnWerknemerId = MyBase.Columns("WerknemerId")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MonthView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMonthViewRow() As MonthViewRow
            Return CType(Me.NewRow,MonthViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddMonthViewRow(ByVal row As MonthViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MonthViewDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MonthViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MonthViewRow)
        End Function
    End Class
    
    Partial Public Class MonthViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class KaartDataTable
        Inherits Global.System.Data.TypedTableBase(Of KaartRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Kaart"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Function NewKaartRow() As KaartRow
            Return CType(Me.NewRow,KaartRow)
        End Function
        
        Public Sub AddKaartRow(ByVal row As KaartRow)
            Me.Rows.Add(row)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KaartRow(builder)
        End Function
        
        Private Sub InitClass()
            MyBase.Columns.Add("WerknemerId", GetType(Integer))
            MyBase.Columns.Add("Code", GetType(String))
            MyBase.Columns.Add("Naam", GetType(String))
            MyBase.Columns.Add("Boekjaar", GetType(String))
            MyBase.Columns.Add("Soort", GetType(String))
            MyBase.Columns.Add("UrenPerDag", GetType(Decimal))
            MyBase.Columns.Add("EindsaldoVorigJaar", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("Opbouw", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("OpbouwExtra", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("Opgenomen", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("Overig", GetType(Decimal)).DefaultValue = CType(0,Decimal)
            MyBase.Columns.Add("Saldo", GetType(Decimal))
        End Sub
    End Class
    
    Partial Public Class KaartRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class MutatieDataTable
        Inherits Global.System.Data.TypedTableBase(Of MutatieRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Mutatie"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MutatieRow(builder)
        End Function
        
        Private Sub InitClass()
            MyBase.Columns.Add("WerknemerId", GetType(Integer))
            MyBase.Columns.Add("Datum", GetType(Date))
            MyBase.Columns.Add("Soort", GetType(String))
            MyBase.Columns.Add("Omschrijving", GetType(String))
            MyBase.Columns.Add("Uren", GetType(Decimal))
            MyBase.Columns.Add("Dagen", GetType(Decimal))
        End Sub
    End Class
    
    Partial Public Class MutatieRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class VervaldatumDataTable
        Inherits Global.System.Data.TypedTableBase(Of VervaldatumRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Vervaldatum"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VervaldatumRow(builder)
        End Function
        
        Private Sub InitClass()
            MyBase.Columns.Add("WerknemerId", GetType(Integer))
            MyBase.Columns.Add("Vervaldatum", GetType(Date))
            MyBase.Columns.Add("Uren", GetType(Decimal))
            MyBase.Columns.Add("Dagen", GetType(Decimal))
        End Sub
    End Class
    
    Partial Public Class VervaldatumRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
End Namespace
