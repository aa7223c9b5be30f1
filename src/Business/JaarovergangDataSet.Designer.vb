Namespace Business
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("JaarovergangDataSet")>  _
Partial Public Class JaarovergangDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableJaarovergang As JaarovergangDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Jaarovergang() As JaarovergangDataTable
        Get
            Return Me.tableJaarovergang
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "JaarovergangDataSet"
        Me.tableJaarovergang = New JaarovergangDataTable()
        MyBase.Tables.Add(Me.tableJaarovergang)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class JaarovergangDataTable
        Inherits Global.System.Data.TypedTableBase(Of JaarovergangRow)
        
        Private columnWerknemerId As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnNaam As Global.System.Data.DataColumn
        
        Private columnVestiging As Global.System.Data.DataColumn
        
        Private columnAfdeling As Global.System.Data.DataColumn
        
        Private columnVerlofEindSaldo As Global.System.Data.DataColumn
        
        Private columnVerlofStamOpbouwStandaard As Global.System.Data.DataColumn
        
        Private columnVerlofStamOpbouwExtra As Global.System.Data.DataColumn
        
        Private columnVerlofOpbouwStandaard As Global.System.Data.DataColumn
        
        Private columnVerlofOpbouwStandaardBovenwettelijk As Global.System.Data.DataColumn
        
        Private columnVerlofOpbouwExtra As Global.System.Data.DataColumn
        
        Private columnVerlofBeginSaldo As Global.System.Data.DataColumn
        
        Private columnAdvEindsaldoVorigJaarVoorWijziging As Global.System.Data.DataColumn
        
        Private columnvAdvieskaartAfboekingen As Global.System.Data.DataColumn
        
        Private columnAdvEindsaldo As Global.System.Data.DataColumn
        
        Private columnAdvStamOpbouw As Global.System.Data.DataColumn
        
        Private columnAdvOpbouw As Global.System.Data.DataColumn
        
        Private columnAdvBeginSaldo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Jaarovergang"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJaarovergangRow() As JaarovergangRow
            Return CType(Me.NewRow,JaarovergangRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddJaarovergangRow(ByVal row As JaarovergangRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JaarovergangDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JaarovergangRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JaarovergangRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWerknemerId = New Global.System.Data.DataColumn("WerknemerId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWerknemerId)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnNaam = New Global.System.Data.DataColumn("Naam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaam)
            Me.columnVestiging = New Global.System.Data.DataColumn("Vestiging", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVestiging)
            Me.columnAfdeling = New Global.System.Data.DataColumn("Afdeling", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfdeling)
            Me.columnVerlofEindSaldo = New Global.System.Data.DataColumn("VerlofEindSaldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerlofEindSaldo)
            Me.columnVerlofStamOpbouwStandaard = New Global.System.Data.DataColumn("VerlofStamOpbouwStandaard", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerlofStamOpbouwStandaard)
            Me.columnVerlofStamOpbouwExtra = New Global.System.Data.DataColumn("VerlofStamOpbouwExtra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerlofStamOpbouwExtra)
            Me.columnVerlofOpbouwStandaard = New Global.System.Data.DataColumn("VerlofOpbouwStandaard", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerlofOpbouwStandaard)
            Me.columnVerlofOpbouwStandaardBovenwettelijk = New Global.System.Data.DataColumn("VerlofOpbouwStandaardBovenwettelijk", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerlofOpbouwStandaardBovenwettelijk)
            Me.columnVerlofOpbouwExtra = New Global.System.Data.DataColumn("VerlofOpbouwExtra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerlofOpbouwExtra)
            Me.columnVerlofBeginSaldo = New Global.System.Data.DataColumn("VerlofBeginSaldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerlofBeginSaldo)
            Me.columnAdvEindsaldoVorigJaarVoorWijziging = New Global.System.Data.DataColumn("AdvEindsaldoVorigJaarVoorWijziging", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdvEindsaldoVorigJaarVoorWijziging)
            Me.columnvAdvieskaartAfboekingen = New Global.System.Data.DataColumn("vAdvieskaartAfboekingen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvAdvieskaartAfboekingen)
            Me.columnAdvEindsaldo = New Global.System.Data.DataColumn("AdvEindsaldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdvEindsaldo)
            Me.columnAdvStamOpbouw = New Global.System.Data.DataColumn("AdvStamOpbouw", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdvStamOpbouw)
            Me.columnAdvOpbouw = New Global.System.Data.DataColumn("AdvOpbouw", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdvOpbouw)
            Me.columnAdvBeginSaldo = New Global.System.Data.DataColumn("AdvBeginSaldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdvBeginSaldo)
            Me.columnVerlofEindSaldo.DefaultValue = CType(0,Decimal)
            Me.columnVerlofStamOpbouwStandaard.DefaultValue = CType(0,Decimal)
            Me.columnVerlofStamOpbouwExtra.DefaultValue = CType(0,Decimal)
            Me.columnVerlofOpbouwStandaard.DefaultValue = CType(0,Decimal)
            Me.columnVerlofOpbouwStandaardBovenwettelijk.DefaultValue = CType(0,Decimal)
            Me.columnVerlofOpbouwExtra.DefaultValue = CType(0,Decimal)
            Me.columnVerlofBeginSaldo.DefaultValue = CType(0,Decimal)
            Me.columnAdvEindsaldoVorigJaarVoorWijziging.DefaultValue = CType(0,Decimal)
            Me.columnvAdvieskaartAfboekingen.DefaultValue = CType(0,Decimal)
            Me.columnAdvEindsaldo.DefaultValue = CType(0,Decimal)
            Me.columnAdvStamOpbouw.DefaultValue = CType(0,Decimal)
            Me.columnAdvOpbouw.DefaultValue = CType(0,Decimal)
            Me.columnAdvBeginSaldo.DefaultValue = CType(0,Decimal)
            Me.columnVerlofBeginSaldo.Expression = "VerlofEindSaldo + VerlofOpbouwStandaard + VerlofOpbouwStandaardBovenwettelijk + VerlofOpbouwExtra"
            Me.columnAdvEindsaldo.Expression = "AdvEindsaldoVorigJaarVoorWijziging - vAdvieskaartAfboekingen"
            Me.columnAdvBeginSaldo.Expression = "AdvEindsaldo + AdvOpbouw"
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JaarovergangRow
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
        Public Property VerlofEindSaldo() As Decimal
            Get
                Return CType(Me("VerlofEindSaldo"),Decimal)
            End Get
            Set
                Me("VerlofEindSaldo") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerlofStamOpbouwStandaard() As Decimal
            Get
                Return CType(Me("VerlofStamOpbouwStandaard"),Decimal)
            End Get
            Set
                Me("VerlofStamOpbouwStandaard") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerlofStamOpbouwExtra() As Decimal
            Get
                Return CType(Me("VerlofStamOpbouwExtra"),Decimal)
            End Get
            Set
                Me("VerlofStamOpbouwExtra") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerlofOpbouwStandaard() As Decimal
            Get
                Return CType(Me("VerlofOpbouwStandaard"),Decimal)
            End Get
            Set
                Me("VerlofOpbouwStandaard") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerlofOpbouwStandaardBovenwettelijk() As Decimal
            Get
                Return CType(Me("VerlofOpbouwStandaardBovenwettelijk"),Decimal)
            End Get
            Set
                Me("VerlofOpbouwStandaardBovenwettelijk") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerlofOpbouwExtra() As Decimal
            Get
                Return CType(Me("VerlofOpbouwExtra"),Decimal)
            End Get
            Set
                Me("VerlofOpbouwExtra") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerlofBeginSaldo() As Decimal
            Get
                Return CType(Me("VerlofBeginSaldo"),Decimal)
            End Get
            Set
                Me("VerlofBeginSaldo") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdvEindsaldoVorigJaarVoorWijziging() As Decimal
            Get
                Return CType(Me("AdvEindsaldoVorigJaarVoorWijziging"),Decimal)
            End Get
            Set
                Me("AdvEindsaldoVorigJaarVoorWijziging") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vAdvieskaartAfboekingen() As Decimal
            Get
                Return CType(Me("vAdvieskaartAfboekingen"),Decimal)
            End Get
            Set
                Me("vAdvieskaartAfboekingen") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdvEindsaldo() As Decimal
            Get
                Return CType(Me("AdvEindsaldo"),Decimal)
            End Get
            Set
                Me("AdvEindsaldo") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdvStamOpbouw() As Decimal
            Get
                Return CType(Me("AdvStamOpbouw"),Decimal)
            End Get
            Set
                Me("AdvStamOpbouw") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdvOpbouw() As Decimal
            Get
                Return CType(Me("AdvOpbouw"),Decimal)
            End Get
            Set
                Me("AdvOpbouw") = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdvBeginSaldo() As Decimal
            Get
                Return CType(Me("AdvBeginSaldo"),Decimal)
            End Get
            Set
                Me("AdvBeginSaldo") = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
