' Stand-in for DevExpress XtraGrid: the grid control is a DataGridView that shows the visible columns of its MainView
' over its DataSource, sorted by the view's SortInfo; lookup and button editors of columns show as combo box and button cells.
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
                ' Visible and VisibleIndex are kept apart here: a visible column with VisibleIndex
                ' -1 is still shown, and index order is used only once some column has an index of
                ' 0 or more; in DevExpress a VisibleIndex of -1 hides the column and Visible
                ' follows it.
                If visible.Any(Function(c) c.VisibleIndex >= 0) Then visible = visible.OrderBy(Function(c) c.VisibleIndex).ToList()
                For Each column In visible
                    Columns.Add(CreateColumn(view, column))
                Next
            End If
            MyBase.DataSource = m_source
            ApplySortInfo()
        End Sub

        Private Function CreateColumn(view As ColumnView, column As GridColumn) As DataGridViewColumn
            Dim result As DataGridViewColumn = New DataGridViewTextBoxColumn With {.CellTemplate = New TextCell()}
            Dim lookup = TryCast(column.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit)
            If lookup IsNot Nothing Then result = New DataGridViewComboBoxColumn With {.CellTemplate = New LookUpCell(), .DataSource = lookup.DataSource, .DisplayMember = lookup.DisplayMember, .ValueMember = lookup.ValueMember}
            If TypeOf column.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit AndAlso lookup Is Nothing Then
                ' Only the first button of a button editor is shown, as the cell's text, unlike
                ' DevExpress, which shows every visible button of the editor.
                Dim button = CType(column.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.FirstOrDefault()
                result = New DataGridViewButtonColumn With {.Text = If(button Is Nothing, "", If(button.Caption <> "", button.Caption, button.Kind.ToString())), .UseColumnTextForButtonValue = True}
            End If
            result.DataPropertyName = column.FieldName
            result.HeaderText = If(String.IsNullOrEmpty(column.Caption), column.FieldName, column.Caption)
            result.Name = column.Name
            If column.Width > 0 Then result.Width = column.Width
            result.ReadOnly = Not view.OptionsBehavior.Editable OrElse Not column.OptionsColumn.AllowEdit OrElse column.OptionsColumn.ReadOnly
            result.DefaultCellStyle.Format = column.DisplayFormat.FormatString
            Return result
        End Function

        ''' <summary>A view with a new item row gets a button below the grid that adds a row.</summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Dim view = TryCast(m_view, ColumnView)
            If view Is Nothing OrElse view.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.None OrElse Parent Is Nothing Then Return
            ' The 24 pixels taken from the grid's height hold the button, which lives in the
            ' grid's parent and not inside the grid as DevExpress's new item row does.
            Height -= 24
            Dim newRow As New Button With {.Text = "Klik hier om een nieuwe rij toe te voegen", .Bounds = New Rectangle(Left, Bottom, Width, 24)}
            AddHandler newRow.Click, Sub() view.AddNewRow()
            AddHandler EnabledChanged, Sub() newRow.Enabled = Enabled
            Parent.Controls.Add(newRow)
        End Sub

        Private Function ViewColumn(index As Integer) As GridColumn
            Return CType(m_view, ColumnView).Columns.FirstOrDefault(Function(c) c.Name = Columns(index).Name)
        End Function

        Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso TypeOf m_view Is ColumnView Then CType(m_view, ColumnView).OnCellValueChanged(New CellValueChangedEventArgs(e.RowIndex, ViewColumn(e.ColumnIndex), Rows(e.RowIndex).Cells(e.ColumnIndex).Value))
        End Sub

        ''' <summary>A click on a button cell raises the ButtonClick of its column's button editor.</summary>
        Protected Overrides Sub OnCellContentClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellContentClick(e)
            If e.RowIndex < 0 OrElse Not TypeOf Columns(e.ColumnIndex) Is DataGridViewButtonColumn Then Return
            Dim edit = CType(ViewColumn(e.ColumnIndex).ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)
            edit.PerformClick(edit.Buttons.FirstOrDefault())
        End Sub

        Private Sub SourceListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.Reset Then ApplySortInfo()
        End Sub

        Private Sub ApplySortInfo()
            Dim view = TryCast(m_view, ColumnView)
            Dim list = TryCast(m_source, IBindingList)
            If m_sorting OrElse view Is Nothing OrElse view.SortInfo.Count = 0 OrElse list Is Nothing OrElse Not list.SupportsSorting Then Return
            ' Only the first SortInfo entry is applied, and it reorders the bound list itself
            ' through ApplySort; DevExpress sorts by every entry inside the view and leaves the
            ' data source's order alone.
            Dim info = view.SortInfo(0)
            Dim prop = ListBindingHelper.GetListItemProperties(list).Find(info.Column.FieldName, False)
            If prop Is Nothing Then Return
            m_sorting = True
            list.ApplySort(prop, If(info.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, ListSortDirection.Descending, ListSortDirection.Ascending))
            m_sorting = False
        End Sub
    End Class

    ''' <summary>A text cell that reads a date typed as it shows it (in its format) back as that date.</summary>
    Friend Class TextCell
        Inherits DataGridViewTextBoxCell

        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
            Dim d As Date
            If Date.TryParseExact(CStr(formattedValue), cellStyle.Format, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class

    ''' <summary>A combo box cell that shows the display member of its value's item and takes the value member of the chosen item.</summary>
    Friend Class LookUpCell
        Inherits DataGridViewComboBoxCell

        Private Function Lookup(value As Object, toDisplay As Boolean) As Object
            If DataSource Is Nothing Then Return Nothing
            Dim props = ListBindingHelper.GetListItemProperties(DataSource)
            Dim fromProp = props(If(toDisplay, ValueMember, DisplayMember))
            Dim toProp = props(If(toDisplay, DisplayMember, ValueMember))
            Dim item = CType(DataSource, IList).Cast(Of Object)().FirstOrDefault(Function(i) Equals(fromProp.GetValue(i), value))
            Return If(item Is Nothing, Nothing, toProp.GetValue(item))
        End Function

        Protected Overrides Function GetFormattedValue(value As Object, rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, valueTypeConverter As TypeConverter,
                                                       formattedValueTypeConverter As TypeConverter, context As DataGridViewDataErrorContexts) As Object
            Return If(Lookup(value, True), "")
        End Function

        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
            Return Lookup(formattedValue, False)
        End Function

        Public Overrides Sub InitializeEditingControl(rowIndex As Integer, initialFormattedValue As Object, dataGridViewCellStyle As DataGridViewCellStyle)
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
            Dim combo = CType(DataGridView.EditingControl, ComboBox)
            combo.SelectedIndex = combo.FindStringExact(CStr(initialFormattedValue))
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

    ''' <summary>
    ''' Only NewItemRowPosition is read here; ShowGroupPanel and the other settings are stored
    ''' without effect.
    ''' </summary>
    Public Class OptionsView
        Public Property ColumnAutoWidth As Boolean
        Public Property ShowGroupPanel As Boolean
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property NewItemRowPosition As DevExpress.XtraGrid.Views.Grid.NewItemRowPosition
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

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

        Public ReadOnly Property Columns As New DevExpress.Utils.ItemCollection(Of GridColumn)()
        Public ReadOnly Property SortInfo As New DevExpress.Utils.ItemCollection(Of GridColumnSortInfo)()
        Public ReadOnly Property OptionsBehavior As New OptionsBehavior()
        Public ReadOnly Property OptionsCustomization As New OptionsCustomization()
        Public ReadOnly Property OptionsView As New OptionsView()
        Public ReadOnly Property OptionsDetail As New OptionsDetail()
        Public ReadOnly Property OptionsNavigation As New OptionsNavigation()
        Public ReadOnly Property OptionsSelection As New OptionsSelection()

        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event InitNewRow As DevExpress.XtraGrid.Views.Grid.InitNewRowEventHandler
        Friend Sub OnCellValueChanged(e As CellValueChangedEventArgs)
            RaiseEvent CellValueChanged(Me, e)
        End Sub

        ''' <summary>The list item shown in the row (row handle = row index), or Nothing.</summary>
        Public Function GetRow(rowHandle As Integer) As Object
            ' Row handles are taken as DataGridView row indexes, so a negative handle gives
            ' Nothing; in DevExpress row handles are not row indexes, and the new item row has a
            ' negative handle.
            If rowHandle < 0 OrElse rowHandle >= GridControl.Rows.Count Then Return Nothing
            Return GridControl.Rows(rowHandle).DataBoundItem
        End Function

        Public Function GetFocusedRow() As Object
            Return If(GridControl.CurrentRow Is Nothing, Nothing, GridControl.CurrentRow.DataBoundItem)
        End Function

        ''' <summary>Adds an item to the bound list, raises InitNewRow for it and focuses its row.</summary>
        Public Sub AddNewRow()
            Dim list = CType(ListBindingHelper.GetList(GridControl.DataSource, GridControl.DataMember), IBindingList)
            Dim handle = list.IndexOf(list.AddNew())
            ' EndNew commits the new item at once, whereas DevExpress keeps a row added this way
            ' in an edit that can still be cancelled until it is posted.
            CType(list, ICancelAddNew).EndNew(handle)
            RaiseEvent InitNewRow(Me, New DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs(handle))
            GridControl.CurrentCell = GridControl.Rows(handle).Cells(0)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum DrawFocusRectStyle
        [Default]
        None
    End Enum

    Public Enum NewItemRowPosition
        None
        Bottom
    End Enum

    Public Class InitNewRowEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
    End Class

    Public Delegate Sub InitNewRowEventHandler(sender As Object, e As InitNewRowEventArgs)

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
        ''' <summary>
        ''' Bands are only stored: the grid shows the view's Columns without band headers, unlike
        ''' DevExpress's banded view.
        ''' </summary>
        Public ReadOnly Property Bands As New DevExpress.Utils.ItemCollection(Of GridBand)()
        Public Property ColumnPanelRowHeight As Integer
    End Class
End Namespace
