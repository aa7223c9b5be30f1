Namespace Business
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("VakantieplannerDataSet")>  _
Partial Public Class VakantieplannerDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableVakantieplanner As VakantieplannerDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Vakantieplanner() As VakantieplannerDataTable
        Get
            Return Me.tableVakantieplanner
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "VakantieplannerDataSet"
        Me.tableVakantieplanner = New VakantieplannerDataTable()
        MyBase.Tables.Add(Me.tableVakantieplanner)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class VakantieplannerDataTable
        Inherits Global.System.Data.TypedTableBase(Of VakantieplannerRow)
        
        Private columnArgumentAsDate As Global.System.Data.DataColumn
        
        Private columnVestiging As Global.System.Data.DataColumn
        
        Private columnAfdeling As Global.System.Data.DataColumn
        
        Private columnWerknemerCode As Global.System.Data.DataColumn
        
        Private columnWerknemerNaam As Global.System.Data.DataColumn
        
        Private columnIsWeekend As Global.System.Data.DataColumn
        
        Private columnIsFeestdag As Global.System.Data.DataColumn
        
        Private columnUren As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vakantieplanner"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVakantieplannerRow() As VakantieplannerRow
            Return CType(Me.NewRow,VakantieplannerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddVakantieplannerRow(ByVal row As VakantieplannerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VakantieplannerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VakantieplannerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VakantieplannerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnArgumentAsDate = New Global.System.Data.DataColumn("ArgumentAsDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArgumentAsDate)
            Me.columnVestiging = New Global.System.Data.DataColumn("Vestiging", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVestiging)
            Me.columnAfdeling = New Global.System.Data.DataColumn("Afdeling", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfdeling)
            Me.columnWerknemerCode = New Global.System.Data.DataColumn("WerknemerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWerknemerCode)
            Me.columnWerknemerNaam = New Global.System.Data.DataColumn("WerknemerNaam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWerknemerNaam)
            Me.columnIsWeekend = New Global.System.Data.DataColumn("IsWeekend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsWeekend)
            Me.columnIsFeestdag = New Global.System.Data.DataColumn("IsFeestdag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsFeestdag)
            Me.columnUren = New Global.System.Data.DataColumn("Uren", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUren)
            Me.columnUren.DefaultValue = CType(0,Decimal)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VakantieplannerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArgumentAsDate() As Date
            Get
                Return CType(Me("ArgumentAsDate"),Date)
            End Get
            Set
                Me("ArgumentAsDate") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vestiging() As String
            Get
                Return CType(Me("Vestiging"),String)
            End Get
            Set
                Me("Vestiging") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Afdeling() As String
            Get
                Return CType(Me("Afdeling"),String)
            End Get
            Set
                Me("Afdeling") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WerknemerCode() As String
            Get
                Return CType(Me("WerknemerCode"),String)
            End Get
            Set
                Me("WerknemerCode") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WerknemerNaam() As String
            Get
                Return CType(Me("WerknemerNaam"),String)
            End Get
            Set
                Me("WerknemerNaam") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsWeekend() As Boolean
            Get
                Return CType(Me("IsWeekend"),Boolean)
            End Get
            Set
                Me("IsWeekend") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsFeestdag() As Boolean
            Get
                Return CType(Me("IsFeestdag"),Boolean)
            End Get
            Set
                Me("IsFeestdag") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Uren() As Decimal
            Get
                Return CType(Me("Uren"),Decimal)
            End Get
            Set
                Me("Uren") = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
