' Stand-in for DevExpress XtraGrid: the grid control is a DataGridView that shows the visible columns of its MainView
' over its DataSource, sorted by the view's SortInfo.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid
    Public Enum FormatConditionEnum
        None
        Equal
        NotEqual
    End Enum

    Public Class GridControl
        Inherits DataGridView
        Implements ISupportInitialize

        Private m_source As Object
        Private m_view As BaseView
        Private m_sorting As Boolean

        Public Sub New()
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            RowHeadersVisible = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
        End Sub

        Public Shadows Property DataSource As Object
            Get
                Return m_source
            End Get
            Set(value As Object)
                If TypeOf m_source Is IBindingList Then RemoveHandler CType(m_source, IBindingList).ListChanged, AddressOf SourceListChanged
                m_source = value
                If TypeOf m_source Is IBindingList Then AddHandler CType(m_source, IBindingList).ListChanged, AddressOf SourceListChanged
                Bind()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return m_view
            End Get
            Set(value As BaseView)
                m_view = value
                Bind()
            End Set
        End Property

        Public ReadOnly Property ViewCollection As New DevExpress.Utils.ItemCollection(Of BaseView)()
        Public Property ShowOnlyPredefinedDetails As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Bind()
        End Sub

        ''' <summary>Makes a DataGridView column per visible view column, then binds the data.</summary>
        Friend Sub Bind()
            Columns.Clear()
            Dim view = TryCast(m_view, ColumnView)
            If view IsNot Nothing Then
                Dim visible = view.Columns.Where(Function(c) c.Visible).ToList()
                If visible.Any(Function(c) c.VisibleIndex >= 0) Then visible = visible.OrderBy(Function(c) c.VisibleIndex).ToList()
                For Each column In visible
                    Columns.Add(CreateColumn(view, column))
                Next
            End If
            MyBase.DataSource = m_source
            ApplySortInfo()
        End Sub

        Private Function CreateColumn(view As ColumnView, column As GridColumn) As DataGridViewColumn
            Dim result As DataGridViewColumn = New DataGridViewTextBoxColumn()
            result.DataPropertyName = column.FieldName
            result.HeaderText = If(String.IsNullOrEmpty(column.Caption), column.FieldName, column.Caption)
            result.Name = column.Name
            If column.Width > 0 Then result.Width = column.Width
            result.ReadOnly = Not view.OptionsBehavior.Editable OrElse Not column.OptionsColumn.AllowEdit OrElse column.OptionsColumn.ReadOnly
            result.DefaultCellStyle.Format = column.DisplayFormat.FormatString
            Return result
        End Function

        Private Sub SourceListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.Reset Then ApplySortInfo()
        End Sub

        Private Sub ApplySortInfo()
            Dim view = TryCast(m_view, ColumnView)
            Dim list = TryCast(m_source, IBindingList)
            If m_sorting OrElse view Is Nothing OrElse view.SortInfo.Count = 0 OrElse list Is Nothing OrElse Not list.SupportsSorting Then Return
            Dim info = view.SortInfo(0)
            Dim prop = ListBindingHelper.GetListItemProperties(list).Find(info.Column.FieldName, False)
            If prop Is Nothing Then Return
            m_sorting = True
            list.ApplySort(prop, If(info.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, ListSortDirection.Descending, ListSortDirection.Ascending))
            m_sorting = False
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property FixedWidth As Boolean
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class GridColumn
        Inherits Component
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property Name As String
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer
        Public Property MinWidth As Integer
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property OptionsColumn As New OptionsColumn()
        Public ReadOnly Property AppearanceCell As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo()
    End Class

    Public Class GridColumnSortInfo
        Public Sub New(column As GridColumn, sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As DevExpress.Data.ColumnSortOrder
    End Class

    Public Class GridColumnCollection
        Inherits DevExpress.Utils.ItemCollection(Of GridColumn)
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return Me.FirstOrDefault(Function(c) c.FieldName = fieldName)
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Enum ShowFilterPanelMode
        [Default]
        Never
    End Enum

    Public Class OptionsBehavior
        Public Property AllowIncrementalSearch As Boolean
        Public Property Editable As Boolean = True
    End Class

    Public Class OptionsCustomization
        Public Property AllowColumnMoving As Boolean
        Public Property AllowFilter As Boolean
        Public Property AllowGroup As Boolean
    End Class

    Public Class OptionsView
        Public Property ColumnAutoWidth As Boolean
        Public Property ShowGroupPanel As Boolean
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
    End Class

    Public Class OptionsDetail
        Public Property EnableMasterViewMode As Boolean
    End Class

    Public Class OptionsNavigation
        Public Property AutoFocusNewRow As Boolean
    End Class

    Public Class OptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean
    End Class

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property GridControl As DevExpress.XtraGrid.GridControl
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ColumnView
        Inherits BaseView
        ''' <summary>Ends the grid's cell edit and posts its current row to the data source.</summary>
        Public Sub UpdateCurrentRow()
            If GridControl Is Nothing OrElse GridControl.DataSource Is Nothing Then Return
            GridControl.EndEdit()
            GridControl.BindingContext(GridControl.DataSource).EndCurrentEdit()
        End Sub

        Public ReadOnly Property Columns As New GridColumnCollection()
        Public ReadOnly Property SortInfo As New DevExpress.Utils.ItemCollection(Of GridColumnSortInfo)()
        Public ReadOnly Property OptionsBehavior As New OptionsBehavior()
        Public ReadOnly Property OptionsCustomization As New OptionsCustomization()
        Public ReadOnly Property OptionsView As New OptionsView()
        Public ReadOnly Property OptionsDetail As New OptionsDetail()
        Public ReadOnly Property OptionsNavigation As New OptionsNavigation()
        Public ReadOnly Property OptionsSelection As New OptionsSelection()
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum DrawFocusRectStyle
        [Default]
        None
    End Enum

    Public Class GridView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
        Public Property FocusRectStyle As DrawFocusRectStyle
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class BandedGridColumn
        Inherits GridColumn
        Public Property AutoFillDown As Boolean
        Public Property RowCount As Integer
    End Class

    Public Class GridBand
        Inherits Component
        Public Property Caption As String
        Public Property Name As String
        Public Property Width As Integer
        Public ReadOnly Property Columns As New DevExpress.Utils.ItemCollection(Of BandedGridColumn)()
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject()
    End Class

    Public Class BandedGridView
        Inherits DevExpress.XtraGrid.Views.Grid.GridView
        Public ReadOnly Property Bands As New DevExpress.Utils.ItemCollection(Of GridBand)()
        Public Property ColumnPanelRowHeight As Integer
    End Class
End Namespace
