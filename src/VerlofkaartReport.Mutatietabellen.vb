Partial Public Class VerlofkaartReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Friend fields can be reached from anywhere in the assembly, so renaming one breaks every
    ''' outside reference to it.
    ''' </summary>
    Friend WithEvents XrTableCell143 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell119 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Calculated fields are not stored. The report evaluates each one per data row, so a value
    ''' changes only when its expression or its source fields change.
    ''' </summary>
    Friend WithEvents EindsaldoVorigJaarDagenCalculated As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents OpgenomenDagenCalculated As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents AfdelingId As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Private WithEvents XrTable10 As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableCell154 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableCell138 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow17 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell141 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell150 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' These editors are Private and WithEvents, so only this class and its other partial files can
    ''' reach them. Any Handles clause on them depends on the field name staying the same.
    ''' </summary>
    Private WithEvents m_vestigingLookupEdit As DevExpress.XtraEditors.LookUpEdit
    Private WithEvents m_afdelingLookupEdit As DevExpress.XtraEditors.LookUpEdit

End Class
