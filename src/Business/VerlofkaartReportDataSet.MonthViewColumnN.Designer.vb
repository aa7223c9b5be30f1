Option Strict Off
Option Explicit On

Namespace Business
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("VerlofkaartReportDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class VerlofkaartReportDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MonthViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of MonthViewRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnMonth = New Global.System.Data.DataColumn("Month", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonth)
            Me.columnMonthName1 = New Global.System.Data.DataColumn("MonthName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthName1)
            Me.columnWerknemerId = New Global.System.Data.DataColumn("WerknemerId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWerknemerId)
            Me.columnSaldoUren = New Global.System.Data.DataColumn("SaldoUren", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoUren)
            Me.columnSaldoDagen = New Global.System.Data.DataColumn("SaldoDagen", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoDagen)
            Me.column1 = New Global.System.Data.DataColumn("Column1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column1)
            Me.column2 = New Global.System.Data.DataColumn("Column2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column2)
            Me.column3 = New Global.System.Data.DataColumn("Column3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column3)
            Me.column4 = New Global.System.Data.DataColumn("Column4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column4)
            Me.column5 = New Global.System.Data.DataColumn("Column5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column5)
            Me.column6 = New Global.System.Data.DataColumn("Column6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column6)
            Me.column7 = New Global.System.Data.DataColumn("Column7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column7)
            Me.column8 = New Global.System.Data.DataColumn("Column8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column8)
            Me.column9 = New Global.System.Data.DataColumn("Column9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column9)
            Me.column10 = New Global.System.Data.DataColumn("Column10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column10)
            Me.column11 = New Global.System.Data.DataColumn("Column11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column11)
            Me.column12 = New Global.System.Data.DataColumn("Column12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column12)
            Me.column13 = New Global.System.Data.DataColumn("Column13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column13)
            Me.column14 = New Global.System.Data.DataColumn("Column14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column14)
            Me.column15 = New Global.System.Data.DataColumn("Column15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column15)
            Me.column16 = New Global.System.Data.DataColumn("Column16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column16)
            Me.column17 = New Global.System.Data.DataColumn("Column17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column17)
            Me.column18 = New Global.System.Data.DataColumn("Column18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column18)
            Me.column19 = New Global.System.Data.DataColumn("Column19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column19)
            Me.column20 = New Global.System.Data.DataColumn("Column20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column20)
            Me.column21 = New Global.System.Data.DataColumn("Column21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column21)
            Me.column22 = New Global.System.Data.DataColumn("Column22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column22)
            Me.column23 = New Global.System.Data.DataColumn("Column23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column23)
            Me.column24 = New Global.System.Data.DataColumn("Column24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column24)
            Me.column25 = New Global.System.Data.DataColumn("Column25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column25)
            Me.columnMonthName2 = New Global.System.Data.DataColumn("MonthName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthName2)
            Me.columnTotaalMaand = New Global.System.Data.DataColumn("TotaalMaand", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaalMaand)
            Me.column26 = New Global.System.Data.DataColumn("Column26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column26)
            Me.column27 = New Global.System.Data.DataColumn("Column27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column27)
            Me.column28 = New Global.System.Data.DataColumn("Column28", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column28)
            Me.column29 = New Global.System.Data.DataColumn("Column29", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column29)
            Me.column30 = New Global.System.Data.DataColumn("Column30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column30)
            Me.column31 = New Global.System.Data.DataColumn("Column31", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column31)
        End Sub
        
    End Class
    
End Class
End Namespace
