Namespace VerlofregistratieBackend.MyDatasets
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TotalsDataset")>  _
Partial Public Class TotalsDataset
    Inherits Global.System.Data.DataSet
    
    Private tableTotals As TotalsDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Totals() As TotalsDataTable
        Get
            Return Me.tableTotals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "TotalsDataset"
        Me.tableTotals = New TotalsDataTable()
        MyBase.Tables.Add(Me.tableTotals)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TotalsDataTable
        Inherits Global.System.Data.TypedTableBase(Of TotalsRow)
        
        Private columnSoort As Global.System.Data.DataColumn
        
        Private columnSoortAdv As Global.System.Data.DataColumn
        
        Private columnOpgebouwd As Global.System.Data.DataColumn
        
        Private columnAfgeboekt As Global.System.Data.DataColumn
        
        Private columnVervaldatum As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Totals"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTotalsRow() As TotalsRow
            Return CType(Me.NewRow,TotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddTotalsRow(ByVal row As TotalsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TotalsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TotalsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSoort = New Global.System.Data.DataColumn("Soort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoort)
            Me.columnSoortAdv = New Global.System.Data.DataColumn("SoortAdv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoortAdv)
            Me.columnOpgebouwd = New Global.System.Data.DataColumn("Opgebouwd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpgebouwd)
            Me.columnAfgeboekt = New Global.System.Data.DataColumn("Afgeboekt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfgeboekt)
            Me.columnVervaldatum = New Global.System.Data.DataColumn("Vervaldatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVervaldatum)
            Me.columnOpgebouwd.DefaultValue = CType(0,Decimal)
            Me.columnAfgeboekt.DefaultValue = CType(0,Decimal)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TotalsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soort() As String
            Get
                Return CType(Me("Soort"),String)
            End Get
            Set
                Me("Soort") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoortAdv() As Boolean
            Get
                Return CType(Me("SoortAdv"),Boolean)
            End Get
            Set
                Me("SoortAdv") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Opgebouwd() As Decimal
            Get
                Return CType(Me("Opgebouwd"),Decimal)
            End Get
            Set
                Me("Opgebouwd") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Afgeboekt() As Decimal
            Get
                Return CType(Me("Afgeboekt"),Decimal)
            End Get
            Set
                Me("Afgeboekt") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vervaldatum() As Date
            Get
                Return CType(Me("Vervaldatum"),Date)
            End Get
            Set
                Me("Vervaldatum") = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
