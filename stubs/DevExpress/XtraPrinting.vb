' Stand-in for DevExpress XtraPrinting, the printing stand-in of the program: a document is pages of text, which a
' preview shows in a window and Print writes to a text file. The component link prints a grid's rows.
Namespace DevExpress.XtraPrinting
    ''' <summary>A window that shows pages of text, with optional controls (such as parameter editors) above them.</summary>
    Public Class PrintPreviewWindow
        Inherits Form

        Private ReadOnly m_text As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both,
                                                     .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9)}
        Public Sub New(title As String, Optional header As Control = Nothing)
            Text = title
            Size = New Size(900, 700)
            Controls.Add(m_text)
            AddHandler Shown, Sub() m_text.Select(0, 0)
            If header IsNot Nothing Then
                header.Dock = DockStyle.Top
                Controls.Add(header)
            End If
        End Sub

        Public Sub ShowPages(pages As IEnumerable(Of String))
            m_text.Text = String.Join(vbCrLf & New String("="c, 80) & vbCrLf, pages)
        End Sub

        Public ReadOnly Property PagesText As String
            Get
                Return m_text.Text
            End Get
        End Property
    End Class

    Public Enum BrickAlignment
        None
        Near
        Center
        Far
    End Enum

    Public Class PageHeaderArea
        Public Sub New(content As String(), font As Font, lineAlignment As BrickAlignment)
            ' The font and line alignment are dropped in this stub, unlike DevExpress, whose
            ' PageHeaderArea keeps them.
            Me.Content = content
        End Sub
        Public ReadOnly Property Content As String()
    End Class

    Public Class PageHeaderFooter
        Public Sub New(header As PageHeaderArea, footer As PageHeaderArea)
            ' The footer is dropped in this stub, unlike DevExpress, which keeps it as Footer.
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
        Public Property Title As String = ""
        Public ReadOnly Property Pages As New List(Of String)()

        Public Function ShowPreview() As PrintPreviewWindow
            Dim window As New PrintPreviewWindow(Title)
            window.ShowPages(Pages)
            window.Show()
            Return window
        End Function

        ''' <summary>Writes the pages to a text file in the temporary folder, says where in a window, and returns its path.</summary>
        Public Function Print() As String
            ' Nothing goes to a printer in this stub, unlike DevExpress, whose Print sends the
            ' document to the default printer.
            Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "Verlofregistratie")
            IO.Directory.CreateDirectory(folder)
            Dim path = IO.Path.Combine(folder, String.Format("{0} {1:yyyyMMdd-HHmmssfff}.txt", Title, Date.Now))
            IO.File.WriteAllText(path, String.Join(vbFormFeed, Pages))
            Dim note As New Form With {.Text = "Afdrukken", .Size = New Size(500, 100)}
            note.Controls.Add(New Label With {.Text = "Afgedrukt naar: " & path, .Dock = DockStyle.Fill})
            note.Show()
            Return path
        End Function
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

        ''' <summary>Makes the printing system's document: the page header's text and the grid's rows.</summary>
        Public Sub CreateDocument()
            PrintingSystem.Pages.Clear()
            Dim header = TryCast(PageHeaderFooter, PageHeaderFooter)
            PrintingSystem.Title = If(header Is Nothing, "", String.Join(" ", header.Header.Content).Trim())
            ' The whole grid goes on one page and Component must be a DataGridView here, unlike
            ' DevExpress, which splits the document into pages and prints any printable component.
            PrintingSystem.Pages.Add(PrintingSystem.Title & vbCrLf & vbCrLf & GridText(CType(Component, DataGridView)))
        End Sub

        Public Function ShowPreview() As PrintPreviewWindow
            CreateDocument()
            Return PrintingSystem.ShowPreview()
        End Function

        Public Function Print() As String
            CreateDocument()
            Return PrintingSystem.Print()
        End Function

        ''' <summary>The grid's column headers and rows as text, each column as wide as its widest value.</summary>
        Public Shared Function GridText(grid As DataGridView) As String
            Dim columns = grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim lines As New List(Of String()) From {columns.Select(Function(c) c.HeaderText).ToArray()}
            For Each row In grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow)
                lines.Add(columns.Select(Function(c) Convert.ToString(row.Cells(c.Index).FormattedValue)).ToArray())
            Next
            Dim widths = columns.Select(Function(c, i) lines.Max(Function(l) l(i).Length)).ToArray()
            Return String.Join(vbCrLf, lines.Select(Function(l) String.Join("  ", l.Select(Function(v, i) v.PadRight(widths(i)))).TrimEnd()))
        End Function
    End Class
End Namespace
