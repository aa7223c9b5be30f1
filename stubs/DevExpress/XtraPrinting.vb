' Stand-in for DevExpress XtraPrinting: the printing system and the component link that prints a control.
Namespace DevExpress.XtraPrinting
    Public Enum BrickAlignment
        None
        Near
        Center
        Far
    End Enum

    Public Class PageHeaderArea
        Public Sub New(content As String(), font As Font, lineAlignment As BrickAlignment)
            Me.Content = content
        End Sub
        Public ReadOnly Property Content As String()
    End Class

    Public Class PageHeaderFooter
        Public Sub New(header As PageHeaderArea, footer As PageHeaderArea)
            Me.Header = header
        End Sub
        Public ReadOnly Property Header As PageHeaderArea
    End Class

    Public Class ExportSheetOptions
        Public Property SheetName As String
    End Class

    Public Class ExportOptions
        Public ReadOnly Property Xls As New ExportSheetOptions()
        Public ReadOnly Property Xlsx As New ExportSheetOptions()
    End Class

    Public Class PrintingSystem
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property ExportOptions As New ExportOptions()
        Public ReadOnly Property Links As New DevExpress.Utils.ItemCollection(Of Object)()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PrintableComponentLink
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property Component As Object
        Public ReadOnly Property ImageCollection As New DevExpress.Utils.ImageCollection()
        Public Property Landscape As Boolean
        Public Property Margins As System.Drawing.Printing.Margins
        Public Property PageHeaderFooter As Object
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property PrintingSystem As PrintingSystem
        Public Property PrintingSystemBase As PrintingSystem
    End Class
End Namespace
