Partial Public Class VerlofkaartReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrTableCell143 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell119 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents EindsaldoVorigJaarDagenCalculated As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents OpgenomenDagenCalculated As DevExpress.XtraReports.UI.CalculatedField
    ''' <summary>
    ''' Read with CInt in DataSourceDemanded; 0 means all afdelingen, as in Werknemers.
    ''' </summary>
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
    ''' Both lookup editors are made anew in ParametersRequestBeforeShow and filled by
    ''' ParameterEditors with an 'all' entry at key 0, then set as the editors of the VestigingId
    ''' and AfdelingId parameters.
    ''' </summary>
    Private WithEvents m_vestigingLookupEdit As DevExpress.XtraEditors.LookUpEdit
    Private WithEvents m_afdelingLookupEdit As DevExpress.XtraEditors.LookUpEdit

End Class
