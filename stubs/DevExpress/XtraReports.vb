' Stand-in for DevExpress XtraReports: the report, its bands, controls, parameters and calculated fields.
Namespace DevExpress.XtraReports.UI
    Public Class XRControl
        Inherits Component
        Public Property Name As String
        Public Property Text As String = ""
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As New DevExpress.Utils.ItemCollection(Of XRTableCell)()
    End Class

    Public Class XRTable
        Inherits XRControl
        Public ReadOnly Property Rows As New DevExpress.Utils.ItemCollection(Of XRTableRow)()
    End Class

    Public Class XRPageInfo
        Inherits XRLabel
    End Class

    Public Class Band
        Inherits XRControl
        Public ReadOnly Property Controls As New DevExpress.Utils.ItemCollection(Of XRControl)()
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class XtraReportBase
        Inherits Band
        Public ReadOnly Property Bands As New DevExpress.Utils.ItemCollection(Of Band)()
        Public Property DataSource As Object
        Public Property DataMember As String = ""
    End Class

    Public Class DetailReportBand
        Inherits XtraReportBase
    End Class

    Public Class CalculatedField
        Inherits Component
        Public Property Name As String
        Public Property DataMember As String = ""
        Public Property Expression As String = ""
    End Class

    Public Class XtraReport
        Inherits XtraReportBase
        Public ReadOnly Property Parameters As New DevExpress.Utils.ItemCollection(Of DevExpress.XtraReports.Parameters.Parameter)()
        Public ReadOnly Property CalculatedFields As New DevExpress.Utils.ItemCollection(Of CalculatedField)()
    End Class
End Namespace

Namespace DevExpress.XtraReports.Parameters
    Public Class Parameter
        Inherits Component
        Public Property Name As String
        Public Property Description As String = ""
        Public Property Value As Object
    End Class
End Namespace
