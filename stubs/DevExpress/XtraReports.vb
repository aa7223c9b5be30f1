' Stand-in for DevExpress XtraReports: a plain text renderer. CreateDocument makes the report's pages of text: the
' bands in their order, the detail band once per row of DataSource/DataMember (a DetailReportBand once per child row
' of its own DataMember "Table.Relation"), Text bindings "Table.Field" formatted, calculated fields and summaries
' evaluated, page numbers in the page footer. ShowPreview shows the pages with the parameter editors above them, and
' Print hands them to the printing stand-in.
Imports System.Text.RegularExpressions
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters

Namespace DevExpress.XtraReports.UI
    ''' <summary>
    ''' DevExpress also has BeforeBandExceptFirstEntry and AfterBandExceptLastEntry; this stub
    ''' offers only these three values.
    ''' </summary>
    Public Enum PageBreak
        None
        BeforeBand
        AfterBand
    End Enum

    Public Enum SummaryRunning
        None
        Group
        Report
    End Enum

    ''' <summary>Binds a property (Text) to "Table.Field" of the row in print, shown with a composite format string.</summary>
    Public Class XRBinding
        ''' <summary>
        ''' The dataSource argument is dropped and values come from the rows in print, whereas the
        ''' DevExpress XRBinding keeps the data source it is given.
        ''' </summary>
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, Optional formatString As String = "{0}")
            Me.PropertyName = propertyName
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String
    End Class

    ''' <summary>Shows the sum of the bound field over the rows of the band's report.</summary>
    Public Class XRSummary
        ''' <summary>
        ''' Only Running is honoured: there is no Func, so every summary here is a sum, whereas
        ''' DevExpress also offers count, average, minimum, maximum and other functions.
        ''' </summary>
        Public Property Running As SummaryRunning
        Public Property FormatString As String = "{0}"
    End Class

    Public Class XRControl
        Inherits Component
        Public Property Name As String
        Public Property Text As String = ""
        Public ReadOnly Property DataBindings As New DevExpress.Utils.ItemCollection(Of XRBinding)()
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Summary As XRSummary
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

    ''' <summary>The page number: {0} of Format is the page, {1} the number of pages.</summary>
    Public Class XRPageInfo
        Inherits XRLabel
        Public Property Format As String = "{0}"
    End Class

    Public Class Band
        Inherits XRControl
        Public ReadOnly Property Controls As New DevExpress.Utils.ItemCollection(Of XRControl)()
        Public Property PageBreak As PageBreak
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

    ''' <summary>A field of the rows of table DataMember: Expression of [Field] references, numbers, + - * /.</summary>
    Public Class CalculatedField
        Inherits Component
        Public Property Name As String
        Public Property DataMember As String = ""
        Public Property Expression As String = ""
    End Class

    Public Class XtraReport
        Inherits XtraReportBase
        Public ReadOnly Property Parameters As New DevExpress.Utils.ItemCollection(Of Parameter)()
        Public ReadOnly Property CalculatedFields As New DevExpress.Utils.ItemCollection(Of CalculatedField)()
        Public Property DisplayName As String = ""
        Public Property RequestParameters As Boolean = True
        Public ReadOnly Property PrintingSystem As New PrintingSystem(New Container())

        ''' <summary>Raised first by CreateDocument: the report fills its data source for its parameters.</summary>
        Public Event DataSourceDemanded As EventHandler
        ''' <summary>Raised before a preview shows the visible parameters: a handler gives them their editors.</summary>
        Public Event ParametersRequestBeforeShow As EventHandler(Of ParametersRequestEventArgs)

        Private m_pages As List(Of List(Of String))
        Private m_page As Integer

        Public Sub CreateDocument()
            RaiseEvent DataSourceDemanded(Me, EventArgs.Empty)
            m_pages = New List(Of List(Of String)) From {New List(Of String)()}
            Render(Me, New List(Of DataRow)())
            PrintingSystem.Title = DisplayName
            PrintingSystem.Pages.Clear()
            For page = 1 To m_pages.Count
                m_page = page
                Dim footer = Bands.OfType(Of PageFooterBand)().SelectMany(Function(b) Lines(b, Nothing, Nothing))
                PrintingSystem.Pages.Add(String.Join(vbCrLf, m_pages(page - 1).Concat(footer)))
            Next
        End Sub

        Public Function ShowPreview() As PrintPreviewWindow
            Dim window = Preview()
            window.Show()
            Return window
        End Function

        ''' <summary>Prints the document through the printing stand-in; returns the file it wrote.</summary>
        Public Function Print() As String
            CreateDocument()
            Return PrintingSystem.Print()
        End Function

        ''' <summary>The document in a window, with the parameters' editors above it when RequestParameters: a changed
        ''' value re-makes the pages.</summary>
        Private Function Preview() As PrintPreviewWindow
            Dim editors As New FlowLayoutPanel With {.AutoSize = True}
            Dim window As New PrintPreviewWindow(DisplayName, editors)
            If RequestParameters Then
                Dim e As New ParametersRequestEventArgs(Parameters.Where(Function(p) p.Visible).Select(Function(p) New ParameterInfo(p)).ToArray())
                RaiseEvent ParametersRequestBeforeShow(Me, e)
                ' Only parameters whose editor a ParametersRequestBeforeShow handler has set are
                ' shown, whereas DevExpress gives each visible parameter a default editor when no
                ' handler sets one.
                For Each info In e.ParametersInformation.Where(Function(i) i.Editor IsNot Nothing)
                    Dim editor As Object = info.Editor
                    editors.Controls.Add(New Label With {.Text = info.Parameter.Description, .AutoSize = True})
                    editors.Controls.Add(info.Editor)
                    editor.EditValue = info.Parameter.Value
                    editor.GetType().GetEvent("EditValueChanged").AddEventHandler(editor, New EventHandler(
                        Sub()
                            ' Each edit rebuilds the pages at once, whereas the DevExpress preview
                            ' applies changed parameter values only when Submit is pressed.
                            info.Parameter.Value = editor.EditValue
                            CreateDocument()
                            window.ShowPages(PrintingSystem.Pages)
                        End Sub))
                Next
            End If
            CreateDocument()
            window.ShowPages(PrintingSystem.Pages)
            Return window
        End Function

        Private Sub Render(report As XtraReportBase, context As List(Of DataRow))
            Dim rows As New List(Of DataRow) From {Nothing}
            If report.DataMember <> "" Then
                Dim path = report.DataMember.Split("."c)
                rows = If(context.Count > 0 AndAlso path.Length > 1, context.Last().GetChildRows(path.Last()),
                          CType(report.DataSource, DataSet).Tables(path(0)).Select()).ToList()
            End If
            For Each band In report.Bands.Where(Function(b) TypeOf b Is TopMarginBand OrElse TypeOf b Is ReportHeaderBand OrElse TypeOf b Is GroupHeaderBand)
                Emit(band, context, rows)
            Next
            For Each row In rows
                Dim inner = If(row Is Nothing, context, context.Concat({row}).ToList())
                For Each band In report.Bands
                    If TypeOf band Is DetailBand Then Emit(band, inner, Nothing)
                    If TypeOf band Is DetailReportBand Then Render(CType(band, DetailReportBand), inner)
                Next
            Next
            For Each band In report.Bands.Where(Function(b) TypeOf b Is GroupFooterBand OrElse TypeOf b Is ReportFooterBand OrElse TypeOf b Is BottomMarginBand)
                Emit(band, context, rows)
            Next
        End Sub

        Private Sub Emit(band As Band, context As List(Of DataRow), rows As List(Of DataRow))
            If band.PageBreak = PageBreak.BeforeBand AndAlso m_pages.Last().Count > 0 Then m_pages.Add(New List(Of String)())
            m_pages.Last().AddRange(Lines(band, context, rows))
            If band.PageBreak = PageBreak.AfterBand Then m_pages.Add(New List(Of String)())
        End Sub

        ''' <summary>A line per table row (its cells joined by a space) and per other control.</summary>
        Private Function Lines(band As Band, context As List(Of DataRow), rows As List(Of DataRow)) As List(Of String)
            Return band.Controls.SelectMany(
                Function(c) If(TypeOf c Is XRTable,
                               CType(c, XRTable).Rows.Select(Function(r) String.Join(" ", r.Cells.Select(Function(cell) Value(cell, context, rows))).TrimEnd()),
                               {Value(c, context, rows)})).ToList()
        End Function

        Private Function Value(control As XRControl, context As List(Of DataRow), rows As List(Of DataRow)) As String
            If TypeOf control Is XRPageInfo Then Return String.Format(CType(control, XRPageInfo).Format, m_page, m_pages.Count)
            Dim binding = control.DataBindings.FirstOrDefault(Function(b) b.PropertyName = "Text")
            If binding Is Nothing Then Return control.Text
            Dim summary = TryCast(control, XRLabel)?.Summary
            If summary Is Nothing OrElse summary.Running = SummaryRunning.None Then Return String.Format(binding.FormatString, Field(binding.DataMember, context))
            Return String.Format(summary.FormatString, rows.Sum(Function(row) CDec(Field(binding.DataMember, context.Concat({row}).ToList()))))
        End Function

        ''' <summary>Field of "Table.Field" in the innermost row of that table in print.</summary>
        Private Function Field(member As String, context As List(Of DataRow)) As Object
            Dim dot = member.LastIndexOf("."c)
            Return FieldValue(context.Last(Function(r) r.Table.TableName = member.Substring(0, dot)), member.Substring(dot + 1))
        End Function

        Private Function FieldValue(row As DataRow, name As String) As Object
            Dim calculated = CalculatedFields.FirstOrDefault(Function(f) f.Name = name AndAlso f.DataMember = row.Table.TableName)
            If calculated Is Nothing Then Return row(name)
            Dim tokens = Regex.Matches(calculated.Expression, "\[[^\]]+\]|[\d.]+|\S").Cast(Of Match)().Select(Function(m) m.Value)
            Return Sum(New Queue(Of String)(tokens), row)
        End Function

        Private Function Sum(tokens As Queue(Of String), row As DataRow) As Double
            Dim result = Product(tokens, row)
            While tokens.Count > 0 AndAlso "+-".Contains(tokens.Peek())
                result += If(tokens.Dequeue() = "+", 1, -1) * Product(tokens, row)
            End While
            Return result
        End Function

        Private Function Product(tokens As Queue(Of String), row As DataRow) As Double
            Dim result = Operand(tokens.Dequeue(), row)
            While tokens.Count > 0 AndAlso "*/".Contains(tokens.Peek())
                If tokens.Dequeue() = "*" Then result *= Operand(tokens.Dequeue(), row) Else result /= Operand(tokens.Dequeue(), row)
            End While
            Return result
        End Function

        Private Function Operand(token As String, row As DataRow) As Double
            If token.StartsWith("[") Then Return CDbl(FieldValue(row, token.Trim("["c, "]"c)))
            Return Double.Parse(token, Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraReports.Parameters
    Public Class Parameter
        Inherits Component
        Public Property Name As String
        Public Property Description As String = ""
        Public Property Value As Object
        Public Property Visible As Boolean = True
    End Class

    ''' <summary>A parameter and the editor a preview shows for it (none: not shown).</summary>
    Public Class ParameterInfo
        Public Sub New(parameter As Parameter)
            Me.Parameter = parameter
        End Sub
        Public ReadOnly Property Parameter As Parameter
        Public Property Editor As Control
    End Class

    Public Class ParametersRequestEventArgs
        Inherits EventArgs
        Public Sub New(parametersInformation As ParameterInfo())
            Me.ParametersInformation = parametersInformation
        End Sub
        Public ReadOnly Property ParametersInformation As ParameterInfo()
    End Class
End Namespace
