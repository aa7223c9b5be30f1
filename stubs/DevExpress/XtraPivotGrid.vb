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

    Public Class PivotGridControl
        Inherits DataGridView
        Implements ISupportInitialize

        Public Property DataMember As String = ""
        Public Shadows Property DataSource As Object
        Public ReadOnly Property Fields As New DevExpress.Utils.ItemCollection(Of PivotGridField)()
        Public ReadOnly Property FormatConditions As New DevExpress.Utils.ItemCollection(Of PivotGridStyleFormatCondition)()
        Public ReadOnly Property OptionsBehavior As New PivotGridOptionsBehavior()
        Public ReadOnly Property OptionsCustomization As New PivotGridOptionsCustomization()
        Public ReadOnly Property OptionsLayout As New PivotGridOptionsLayout()
        Public ReadOnly Property OptionsPrint As New PivotGridOptionsPrint()
        Public ReadOnly Property OptionsView As New PivotGridOptionsView()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
