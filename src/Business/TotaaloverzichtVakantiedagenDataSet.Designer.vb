Namespace Business
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TotaaloverzichtVakantiedagenDataSet")>  _
Partial Public Class TotaaloverzichtVakantiedagenDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTotaaloverzicht As TotaaloverzichtDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Totaaloverzicht() As TotaaloverzichtDataTable
        Get
            Return Me.tableTotaaloverzicht
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "TotaaloverzichtVakantiedagenDataSet"
        Me.tableTotaaloverzicht = New TotaaloverzichtDataTable()
        MyBase.Tables.Add(Me.tableTotaaloverzicht)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TotaaloverzichtDataTable
        Inherits Global.System.Data.TypedTableBase(Of TotaaloverzichtRow)
        
        Private columnWerknemerId As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnNaam As Global.System.Data.DataColumn
        
        Private columnBeginsaldo As Global.System.Data.DataColumn
        
        Private columnOpbouw As Global.System.Data.DataColumn
        
        Private columnOpgenomen As Global.System.Data.DataColumn
        
        Private columnSaldo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Totaaloverzicht"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTotaaloverzichtRow() As TotaaloverzichtRow
            Return CType(Me.NewRow,TotaaloverzichtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddTotaaloverzichtRow(ByVal row As TotaaloverzichtRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TotaaloverzichtDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TotaaloverzichtRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TotaaloverzichtRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWerknemerId = New Global.System.Data.DataColumn("WerknemerId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWerknemerId)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnNaam = New Global.System.Data.DataColumn("Naam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaam)
            Me.columnBeginsaldo = New Global.System.Data.DataColumn("Beginsaldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeginsaldo)
            Me.columnOpbouw = New Global.System.Data.DataColumn("Opbouw", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpbouw)
            Me.columnOpgenomen = New Global.System.Data.DataColumn("Opgenomen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpgenomen)
            Me.columnSaldo = New Global.System.Data.DataColumn("Saldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo)
            Me.columnBeginsaldo.DefaultValue = CType(0,Decimal)
            Me.columnOpbouw.DefaultValue = CType(0,Decimal)
            Me.columnOpgenomen.DefaultValue = CType(0,Decimal)
            Me.columnSaldo.DefaultValue = CType(0,Decimal)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TotaaloverzichtRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WerknemerId() As Integer
            Get
                Return CType(Me("WerknemerId"),Integer)
            End Get
            Set
                Me("WerknemerId") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Return CType(Me("Code"),String)
            End Get
            Set
                Me("Code") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naam() As String
            Get
                Return CType(Me("Naam"),String)
            End Get
            Set
                Me("Naam") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Beginsaldo() As Decimal
            Get
                Return CType(Me("Beginsaldo"),Decimal)
            End Get
            Set
                Me("Beginsaldo") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Opbouw() As Decimal
            Get
                Return CType(Me("Opbouw"),Decimal)
            End Get
            Set
                Me("Opbouw") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Opgenomen() As Decimal
            Get
                Return CType(Me("Opgenomen"),Decimal)
            End Get
            Set
                Me("Opgenomen") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Saldo() As Decimal
            Get
                Return CType(Me("Saldo"),Decimal)
            End Get
            Set
                Me("Saldo") = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
