' Stand-in for DevExpress XtraPivotGrid: the pivot grid's fields and options as the designer sets them.
Namespace DevExpress.XtraPivotGrid
    Public Enum PivotArea
        RowArea
        ColumnArea
        FilterArea
        DataArea
    End Enum

    Public Enum PivotGroupInterval
        [Default]
        DateYear
        DateMonth
        DateDay
    End Enum

    Public Enum PivotTotalsVisibility
        AutomaticTotals
        None
    End Enum

    Public Enum PivotGridBestFitMode
        [Default]
        None
    End Enum

    Public Enum AllowHideFieldsType
        Always
        Never
    End Enum

    Public Class PivotGridFieldOptions
        Public Property AllowExpand As DevExpress.Utils.DefaultBoolean
        Public Property ShowCustomTotals As Boolean
        Public Property ShowGrandTotal As Boolean
        Public Property ShowTotals As Boolean
        Public Property ShowValues As Boolean = True
    End Class

    Public Class PivotGridFieldAppearances
        Public ReadOnly Property Value As New DevExpress.Utils.AppearanceObject()
    End Class

    Public Class PivotGridField
        Inherits Component
        Public Property Area As PivotArea
        Public Property AreaIndex As Integer
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property Name As String
        Public Property GroupInterval As PivotGroupInterval
        Public Property MinWidth As Integer
        Public Property Width As Integer
        Public Property SummaryType As DevExpress.Data.PivotGrid.PivotSummaryType
        Public Property TotalsVisibility As PivotTotalsVisibility
        Public Property UnboundFieldName As String
        Public ReadOnly Property Options As New PivotGridFieldOptions()
        Public ReadOnly Property Appearance As New PivotGridFieldAppearances()
        Public ReadOnly Property CellFormat As New DevExpress.Utils.FormatInfo()
    End Class

    Public Class PivotGridStyleFormatCondition
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public Property Condition As DevExpress.XtraGrid.FormatConditionEnum
        Public Property Field As PivotGridField
        Public Property FieldName As String
        Public Property Value1 As Object
    End Class

    Public Class PivotGridOptionsBehavior
        Public Property BestFitMode As PivotGridBestFitMode
        Public Property CopyToClipboardWithFieldValues As Boolean
    End Class

    Public Class PivotGridOptionsCustomization
        Public Property AllowDrag As Boolean
        Public Property AllowEdit As Boolean
        Public Property AllowExpand As Boolean
        Public Property AllowHideFields As AllowHideFieldsType
        Public Property AllowPrefilter As Boolean
        Public Property AllowSortBySummary As Boolean
    End Class

    Public Class PivotGridOptionsLayout
        Public Property StoreAllOptions As Boolean
    End Class

    Public Class PivotGridPageSettings
        Public Property Landscape As Boolean
        Public Property Margins As System.Drawing.Printing.Margins
        Public Property PaperKind As System.Drawing.Printing.PaperKind
    End Class

    Public Class PivotGridOptionsPrint
        Public ReadOnly Property PageSettings As New PivotGridPageSettings()
        Public Property PrintColumnHeaders As DevExpress.Utils.DefaultBoolean
        Public Property PrintDataHeaders As DevExpress.Utils.DefaultBoolean
        Public Property PrintFilterHeaders As DevExpress.Utils.DefaultBoolean
        Public Property PrintHeadersOnEveryPage As Boolean
        Public Property PrintRowHeaders As DevExpress.Utils.DefaultBoolean
    End Class

    Public Class PivotGridOptionsView
        Public Property FilterButtonShowMode As DevExpress.XtraEditors.Controls.FilterButtonShowMode
        Public Property ShowColumnGrandTotals As Boolean
        Public Property ShowColumnTotals As Boolean
        Public Property ShowDataHeaders As Boolean
        Public Property ShowFilterHeaders As Boolean
        Public Property ShowFilterSeparator As Boolean
        Public Property ShowRowGrandTotals As Boolean
        Public Property ShowRowTotals As Boolean
    End Class

    ''' <summary>
    ''' A pivot table in a DataGridView: a row per combination of the row-area fields' values, a column per combination
    ''' of the column-area fields' values (dates grouped by their GroupInterval), the shown data field summed in the cells.
    ''' </summary>
    Public Class PivotGridControl
        Inherits DataGridView
        Implements ISupportInitialize

        Private m_dataMember As String = ""
        Private m_dataSource As Object
        Private m_init As Boolean

        Public Sub New()
            AllowUserToAddRows = False
            [ReadOnly] = True
            RowHeadersVisible = False
        End Sub

        Public Property DataMember As String
            Get
                Return m_dataMember
            End Get
            Set(value As String)
                m_dataMember = value
                If Not m_init Then RefreshData()
            End Set
        End Property
        Public Shadows Property DataSource As Object
            Get
                Return m_dataSource
            End Get
            Set(value As Object)
                m_dataSource = value
                If Not m_init Then RefreshData()
            End Set
        End Property
        Public ReadOnly Property Fields As New DevExpress.Utils.ItemCollection(Of PivotGridField)()
        Public ReadOnly Property FormatConditions As New DevExpress.Utils.ItemCollection(Of PivotGridStyleFormatCondition)()
        Public ReadOnly Property OptionsBehavior As New PivotGridOptionsBehavior()
        Public ReadOnly Property OptionsCustomization As New PivotGridOptionsCustomization()
        Public ReadOnly Property OptionsLayout As New PivotGridOptionsLayout()
        Public ReadOnly Property OptionsPrint As New PivotGridOptionsPrint()
        Public ReadOnly Property OptionsView As New PivotGridOptionsView()

        ''' <summary>Builds the grid anew from the data source.</summary>
        Public Sub RefreshData()
            Rows.Clear()
            Columns.Clear()
            If m_dataSource Is Nothing Then Return
            Dim lijst = ListBindingHelper.GetList(m_dataSource, m_dataMember)
            Dim eigenschappen = ListBindingHelper.GetListItemProperties(lijst)
            Dim rijVelden = InGebied(PivotArea.RowArea), kolomVelden = InGebied(PivotArea.ColumnArea)
            ' Only the first shown data field is used and its values are always summed whatever
            ' its SummaryType, unlike DevExpress, which shows each data field with its own
            ' summary.
            Dim dataVeld = InGebied(PivotArea.DataArea).FirstOrDefault(Function(f) f.Options.ShowValues)
            Dim rijen As New Dictionary(Of String, Object()), kolommen As New Dictionary(Of String, Object())
            Dim sommen As New Dictionary(Of String, Decimal)
            For Each element In CType(lijst, IEnumerable)
                Dim rij = Waarden(rijVelden, element, eigenschappen), kolom = Waarden(kolomVelden, element, eigenschappen)
                rijen(Sleutel(rij)) = rij
                kolommen(Sleutel(kolom)) = kolom
                Dim celSleutel = Sleutel(rij) & vbLf & Sleutel(kolom)
                Dim waarde = If(dataVeld Is Nothing, Nothing, eigenschappen(dataVeld.FieldName).GetValue(element))
                sommen(celSleutel) = If(sommen.ContainsKey(celSleutel), sommen(celSleutel), 0D) + If(waarde Is Nothing OrElse IsDBNull(waarde), 0D, CDec(waarde))
            Next
            Dim rijLijst = rijen.Values.ToList(), kolomLijst = kolommen.Values.ToList()
            rijLijst.Sort(AddressOf Vergelijk)
            kolomLijst.Sort(AddressOf Vergelijk)
            ' No totals or grand totals are added here, whatever OptionsView and the fields'
            ' TotalsVisibility set, unlike DevExpress, which shows them by default.
            For Each veld In rijVelden
                Columns.Add(veld.Name, veld.Caption)
            Next
            ' A column field with the same value in all columns (such as the year) stays out of the headers.
            Dim getoond = Enumerable.Range(0, kolomVelden.Count).Reverse().Where(Function(i) kolomLijst.Count = 1 OrElse kolomLijst.Select(Function(k) k(i)).Distinct().Count() > 1).ToList()
            For Each kolom In kolomLijst
                Columns.Add(Sleutel(kolom), String.Join("-", getoond.Select(Function(i) Tekst(kolomVelden(i), kolom(i)))))
            Next
            For Each rij In rijLijst
                Dim sleutelRij = Sleutel(rij)
                Dim index = Rows.Add(rij.Concat(kolomLijst.Select(Function(k) If(sommen.ContainsKey(sleutelRij & vbLf & Sleutel(k)), CObj(sommen(sleutelRij & vbLf & Sleutel(k))), Nothing))).ToArray())
                ' A data cell takes the appearance of the format conditions on the data field that its value meets.
                For Each cel In Rows(index).Cells.Cast(Of DataGridViewCell)().Skip(rijVelden.Count)
                    ' Only Equal and NotEqual are told apart here, so a condition of any other
                    ' kind never matches, unlike DevExpress, which also evaluates the other
                    ' comparisons.
                    For Each voorwaarde In FormatConditions.Where(Function(c) c.Field Is dataVeld AndAlso c.Condition = If(cel.Value = c.Value1, DevExpress.XtraGrid.FormatConditionEnum.Equal, DevExpress.XtraGrid.FormatConditionEnum.NotEqual))
                        cel.Style.BackColor = voorwaarde.Appearance.BackColor
                        cel.Style.ForeColor = voorwaarde.Appearance.ForeColor
                    Next
                Next
            Next
            AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End Sub

        ''' <summary>Writes the grid's headers and rows as tab-separated text.</summary>
        Public Sub ExportToXls(path As String)
            ' The file holds tab-separated text under whatever name is passed, unlike DevExpress,
            ' which writes an Excel workbook.
            Dim regels = {String.Join(vbTab, Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText))}.Concat(
                Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(vbTab, r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.FormattedValue)))))
            IO.File.WriteAllLines(path, regels)
        End Sub

        Private Function InGebied(area As PivotArea) As List(Of PivotGridField)
            Return Fields.Where(Function(f) f.Area = area).OrderBy(Function(f) f.AreaIndex).ToList()
        End Function

        ' The fields' values of a list item, dates grouped by the field's GroupInterval.
        Private Shared Function Waarden(velden As List(Of PivotGridField), item As Object, eigenschappen As PropertyDescriptorCollection) As Object()
            Return velden.Select(Function(veld)
                                     Dim waarde = eigenschappen(veld.FieldName).GetValue(item)
                                     Select Case veld.GroupInterval
                                         Case PivotGroupInterval.DateYear : Return CDate(waarde).Year
                                         Case PivotGroupInterval.DateMonth : Return CDate(waarde).Month
                                         Case PivotGroupInterval.DateDay : Return CDate(waarde).Day
                                     End Select
                                     Return waarde
                                 End Function).ToArray()
        End Function

        Private Shared Function Tekst(veld As PivotGridField, waarde As Object) As String
            Return If(veld.GroupInterval = PivotGroupInterval.DateMonth OrElse veld.GroupInterval = PivotGroupInterval.DateDay, CInt(waarde).ToString("00"), Convert.ToString(waarde))
        End Function

        Private Shared Function Sleutel(waarden As Object()) As String
            Return String.Join(vbTab, waarden)
        End Function

        Private Shared Function Vergelijk(a As Object(), b As Object()) As Integer
            For i = 0 To a.Length - 1
                Dim verschil = Comparer.Default.Compare(If(IsDBNull(a(i)), Nothing, a(i)), If(IsDBNull(b(i)), Nothing, b(i)))
                If verschil <> 0 Then Return verschil
            Next
            Return 0
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_init = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            m_init = False
            RefreshData()
        End Sub
    End Class
End Namespace
