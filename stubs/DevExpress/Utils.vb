' Stand-in for DevExpress Utils, Data, XtraTab and XtraTabbedMdi: the plain types the program's designer files set.
Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum Locations
        [Default]
        Left
        Top
        Right
        Bottom
    End Enum

    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property WordWrap As WordWrap
    End Class

    Public Class AppearanceObject
        Public Property Font As Font
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public ReadOnly Property Options As New AppearanceOptions()
        Public ReadOnly Property TextOptions As New TextOptions()
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class KeyShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    ''' <summary>The serialized images of an ImageCollection; the program ships none (blank placeholders).</summary>
    Public Class ImageCollectionStreamer
    End Class

    Public Class ImageCollectionImages
        ''' <summary>
        ''' Ignores the key name, whereas the DevExpress collection assigns it to the image at that
        ''' index.
        ''' </summary>
        Public Sub SetKeyName(index As Integer, name As String)
        End Sub
    End Class

    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property ImageStream As ImageCollectionStreamer
        Public ReadOnly Property Images As New ImageCollectionImages()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ToolTipController
        Inherits Component
        ''' <summary>
        ''' This controller never shows tooltips, unlike the DevExpress one, which displays the
        ''' hints of the controls linked to it.
        ''' </summary>
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace

Namespace DevExpress.Data
    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum
End Namespace

Namespace DevExpress.Data.PivotGrid
    Public Enum PivotSummaryType
        Sum
        Count
        Min
        Max
        Average
    End Enum
End Namespace

Namespace DevExpress.XtraTab
    Public Enum ClosePageButtonShowMode
        [Default]
        InAllTabPageHeaders
    End Enum
End Namespace

Namespace DevExpress.XtraTabbedMdi
    ''' <summary>Plain stand-in: the MDI children show as ordinary MDI windows of MdiParent.</summary>
    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property ClosePageButtonShowMode As DevExpress.XtraTab.ClosePageButtonShowMode
        Public Property Images As Object
        ''' <summary>
        ''' Setting MdiParent does nothing here, whereas in DevExpress it turns the parent's MDI
        ''' children into tab pages.
        ''' </summary>
        Public Property MdiParent As Form
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
