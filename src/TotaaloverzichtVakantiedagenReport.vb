' Exposes the report's designer controls, plus a set of DevExpress and LLBLGen property writes, as
' Friend Shared helpers that take their target as Object and cast it with DirectCast. Setters
' store a row or cell into the matching report field. Getters hand back bands, tables, rows,
' cells, labels, the data set and the entity collection. The remaining helpers each write one
' layout, style, binding or collection property. A layout is built by fetching a control with a
' getter, passing it to property setters, and filling container collections through the Get/Add
' pairs for rows, cells, controls and bindings.
Imports DevExpress.XtraReports.UI
Imports SD.LLBLGen.Pro.ORMSupportClasses

Partial Public Class TotaaloverzichtVakantiedagenReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Stores e in the report's XrTableRow8 field. c must be this report type and e an XRTableRow
    ''' or Nothing. Any other type throws InvalidCastException before the field changes. Passing
    ''' Nothing for e clears the field, and a later read of it then yields Nothing.
    ''' </summary>
    Friend Shared Sub SetXrTableRow8(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableRow8 = DirectCast(e, XRTableRow)
    End Sub
    ''' <summary>
    ''' Cell setters follow the row setter's pattern with XRTableCell as the cast target. Each one
    ''' writes a single field and leaves the others alone, so a cell assigned here still has to be
    ''' placed in a row's Cells collection through AddTableCells before it is laid out.
    ''' </summary>
    Friend Shared Sub SetXrTableCell128(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell128 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell130(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell130 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell131(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell131 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell133(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell133 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell134(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell134 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell135(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell135 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell137(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell137 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell140(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell140 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell141(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell141 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell142(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell142 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell143(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell143 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell145(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell145 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell146(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell146 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell147(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell147 = DirectCast(e, XRTableCell)
    End Sub
    ''' <summary>
    ''' Second row setter, identical in shape to the XrTableRow8 one. The numbers in these member
    ''' names skip values, so a missing number does not mean a missing step.
    ''' </summary>
    Friend Shared Sub SetXrTableRow9(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableRow9 = DirectCast(e, XRTableRow)
    End Sub
    Friend Shared Sub SetXrTableCell148(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell148 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell149(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell149 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell150(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell150 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell151(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell151 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell153(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell153 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell154(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell154 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell157(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell157 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell158(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell158 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell159(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell159 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell161(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell161 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell162(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell162 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell163(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell163 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell164(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell164 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell165(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell165 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell166(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell166 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell167(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell167 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell168(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell168 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell170(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell170 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell171(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell171 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell173(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell173 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell175(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell175 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell176(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell176 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell177(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell177 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell178(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell178 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell179(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell179 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell180(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell180 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell181(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell181 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell182(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell182 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell184(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell184 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell186(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell186 = DirectCast(e, XRTableCell)
    End Sub
    Friend Shared Sub SetXrTableCell187(c As Object, e As Object)
        DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell187 = DirectCast(e, XRTableCell)
    End Sub
    ''' <summary>
    ''' Getters return the field's current value typed as Object, so callers must cast it back or
    ''' pass it straight to another Object-taking helper. A field that has not been assigned yet
    ''' comes back as Nothing. A non-report c throws InvalidCastException, and c set to Nothing
    ''' leads to NullReferenceException on the member access.
    ''' </summary>
    Friend Shared Function GetXrTableDetail(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableDetail
    End Function
    Friend Shared Function GetXrTableHeader(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableHeader
    End Function
    ''' <summary>
    ''' Calls ISupportInitialize.BeginInit on c, which under that interface's contract marks the
    ''' start of a batch of property writes that a matching EndInit closes. c must implement
    ''' ISupportInitialize, otherwise the cast throws.
    ''' </summary>
    Friend Shared Sub BeginInitialization(c As Object)
        DirectCast(c, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub
    Friend Shared Function GetPictureEdit1(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).PictureEdit1
    End Function
    ''' <summary>
    ''' Returns the field named TotaaloverzichtVakantiedagenDataSet1, not a field named DataSet1;
    ''' the getter's name is shorter than the field it reads.
    ''' </summary>
    Friend Shared Function GetDataSet1(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).TotaaloverzichtVakantiedagenDataSet1
    End Function
    Friend Shared Function GetXrTable2(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTable2
    End Function
    Friend Shared Function GetDetail(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).Detail
    End Function
    ''' <summary>
    ''' HeightF is in the band's report units. With Dpi 100, a value of 25 is a quarter inch. c must
    ''' be a Band (such as the Detail or PageHeader bands returned by the getters), not a plain
    ''' XRControl.
    ''' </summary>
    Friend Shared Sub SetBandHeight(c As Object, e As Single)
        DirectCast(c, Band).HeightF = e
    End Sub
    ''' <summary>
    ''' True asks the band to move whole to the next page rather than split, when it fits there.
    ''' </summary>
    Friend Shared Sub SetBandKeepTogether(c As Object, e As Boolean)
        DirectCast(c, Band).KeepTogether = e
    End Sub
    ''' <summary>
    ''' Forwards the integer unchanged to StringResources.StringLookup.L3hoFlcqP6 and returns that
    ''' call's result as Object. The result is not cast here, so whatever type the lookup yields
    ''' passes through. Values fed to SetControlName2, SetFieldText or SetControlFont must already
    ''' be of String or Font type.
    ''' </summary>
    Friend Shared Function ConvertToObject(c As Integer) As Object
        Return StringResources.StringLookup.L3hoFlcqP6(c)
    End Function
    ''' <summary>
    ''' PaddingInfo carries left, right, top and bottom insets plus its own Dpi, which sets the
    ''' units those four numbers are read in.
    ''' </summary>
    Friend Shared Sub SetControlPadding(c As Object, e As Global.DevExpress.XtraPrinting.PaddingInfo)
        DirectCast(c, XRControl).Padding = e
    End Sub
    ''' <summary>
    ''' TextAlignment packs horizontal and vertical placement into one value, e.g. MiddleRight
    ''' centres text vertically and pushes it to the right edge.
    ''' </summary>
    Friend Shared Sub SetControlTextAlignment(c As Object, e As Global.DevExpress.XtraPrinting.TextAlignment)
        DirectCast(c, XRControl).TextAlignment = e
    End Sub
    ''' <summary>
    ''' BorderSide is a flags enum, so sides combine: Left Or Bottom draws two edges, All draws
    ''' four, and None draws none. Whether this value wins over a style's borders depends on
    ''' SetPriorityUseBorders.
    ''' </summary>
    Friend Shared Sub SetControlBorders(c As Object, e As Global.DevExpress.XtraPrinting.BorderSide)
        DirectCast(c, XRControl).Borders = e
    End Sub
    ''' <summary>
    ''' Dpi sets the units the control's location, size and padding numbers are read in. With 100, a
    ''' SizeF of (650, 25) means 6.5 by 0.25 inches. With 254, the same numbers mean 65 by 2.5
    ''' millimetres.
    ''' </summary>
    Friend Shared Sub SetControlDpi(c As Object, e As Single)
        DirectCast(c, XRControl).Dpi = e
    End Sub
    ''' <summary>
    ''' PointFloat is the top-left corner relative to the parent band or container, in the control's
    ''' Dpi units.
    ''' </summary>
    Friend Shared Sub SetControlLocation(c As Object, e As Global.DevExpress.Utils.PointFloat)
        DirectCast(c, XRControl).LocationFloat = e
    End Sub
    ''' <summary>
    ''' e must be a String or Nothing, because DirectCast does not convert other types. For example,
    ''' an Integer throws InvalidCastException.
    ''' </summary>
    Friend Shared Sub SetControlName2(c As Object, e As Object)
        DirectCast(c, XRControl).Name = DirectCast(e, String)
    End Sub
    ''' <summary>
    ''' Returns the table's XRTableRowCollection as Object. It is the collection AddTableRows
    ''' expects as its first argument.
    ''' </summary>
    Friend Shared Function GetTableRows(c As Object) As Object
        Return DirectCast(c, XRTable).Rows
    End Function
    Friend Shared Function GetXrTableRow6(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableRow6
    End Function
    ''' <summary>
    ''' e must be an actual XRTableRow array; a List or other sequence fails the cast. Rows are
    ''' appended in array order, and that order sets their top-to-bottom order in the table.
    ''' </summary>
    Friend Shared Sub AddTableRows(c As Object, e As Object)
        DirectCast(c, XRTableRowCollection).AddRange(DirectCast(e, XRTableRow()))
    End Sub
    ''' <summary>
    ''' Width and height in the control's Dpi units. For a table, this is the total that row and
    ''' cell weights are later divided across.
    ''' </summary>
    Friend Shared Sub SetControlSize(c As Object, e As Global.System.Drawing.SizeF)
        DirectCast(c, XRControl).SizeF = e
    End Sub
    ''' <summary>
    ''' Returns the control's StylePriority object. The SetPriority helpers take it as their first
    ''' argument, and its flags decide whether the control's own property values override an applied
    ''' style.
    ''' </summary>
    Friend Shared Function GetControlStylePriority(c As Object) As Object
        Return DirectCast(c, XRControl).StylePriority
    End Function
    ''' <summary>
    ''' Detail-table cell getters. Same shape as the other field getters: one cast of c, one field
    ''' read, no side effects.
    ''' </summary>
    Friend Shared Function GetXrTableCell75(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell75
    End Function
    Friend Shared Function GetXrTableCell76(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell76
    End Function
    Friend Shared Function GetXrTableCell77(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell77
    End Function
    Friend Shared Function GetXrTableCell78(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell78
    End Function
    Friend Shared Function GetXrTableCell80(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell80
    End Function
    Friend Shared Function GetXrTableCell81(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell81
    End Function
    Friend Shared Function GetXrTableCell83(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell83
    End Function
    Friend Shared Function GetXrTableCell85(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell85
    End Function
    Friend Shared Function GetXrTableCell86(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell86
    End Function
    Friend Shared Function GetXrTableCell87(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell87
    End Function
    Friend Shared Function GetXrTableCell89(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell89
    End Function
    Friend Shared Function GetXrTableCell90(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell90
    End Function
    Friend Shared Function GetXrTableCell91(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell91
    End Function
    Friend Shared Function GetXrTableCell92(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell92
    End Function
    Friend Shared Function GetXrTableCell93(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell93
    End Function
    ''' <summary>
    ''' Appends cells in array order, which is their left-to-right order in the row. e must be an
    ''' XRTableCell array.
    ''' </summary>
    Friend Shared Sub AddTableCells(c As Object, e As Object)
        DirectCast(c, XRTableCellCollection).AddRange(DirectCast(e, XRTableCell()))
    End Sub
    ''' <summary>
    ''' Row heights inside a table are shared in proportion to Weight. In a 60-unit-high table, rows
    ''' weighted 1 and 2 get 20 and 40.
    ''' </summary>
    Friend Shared Sub SetRowWeight(c As Object, e As Double)
        DirectCast(c, XRTableRow).Weight = e
    End Sub
    ''' <summary>
    ''' BackColor only overrides a style's background when SetPriorityUseBackColor is True on the
    ''' same control.
    ''' </summary>
    Friend Shared Sub SetControlBackColor(c As Object, e As Global.System.Drawing.Color)
        DirectCast(c, XRControl).BackColor = e
    End Sub
    ''' <summary>
    ''' True lets the cell grow taller to fit its content, and in a table row the whole row grows
    ''' with it.
    ''' </summary>
    Friend Shared Sub SetCellCanGrow(c As Object, e As Boolean)
        DirectCast(c, XRTableCell).CanGrow = e
    End Sub
    ''' <summary>
    ''' c is the StylePriority object from GetControlStylePriority, not the control itself. Passing
    ''' the control throws InvalidCastException.
    ''' </summary>
    Friend Shared Sub SetPriorityUseBackColor(c As Object, e As Boolean)
        DirectCast(c, StylePriority).UseBackColor = e
    End Sub
    ''' <summary>
    ''' Same StylePriority target; True makes the control's own Borders value take precedence over
    ''' any style.
    ''' </summary>
    Friend Shared Sub SetPriorityUseBorders(c As Object, e As Boolean)
        DirectCast(c, StylePriority).UseBorders = e
    End Sub
    ''' <summary>
    ''' c must be an XRFieldEmbeddableControl, such as a label or table cell. Its Text may carry
    ''' bracketed field references like [Name] that are filled per record. e must be a String or
    ''' Nothing.
    ''' </summary>
    Friend Shared Sub SetFieldText(c As Object, e As Object)
        DirectCast(c, XRFieldEmbeddableControl).Text = DirectCast(e, String)
    End Sub
    ''' <summary>
    ''' Cell widths in a row are split in proportion to Weight. In a 600-wide row, cells weighted 1,
    ''' 1 and 2 get 150, 150 and 300. Only the ratios matter, so 0.5, 0.5, 1 gives the same result.
    ''' </summary>
    Friend Shared Sub SetCellWeight(c As Object, e As Double)
        DirectCast(c, XRTableCell).Weight = e
    End Sub
    ''' <summary>
    ''' c is the XRBindingCollection from GetControlDataBindings. e must be an XRBinding array, each
    ''' binding tying one control property to a data member.
    ''' </summary>
    Friend Shared Sub AddBindings(c As Object, e As Object)
        DirectCast(c, XRBindingCollection).AddRange(DirectCast(e, XRBinding()))
    End Sub
    ''' <summary>
    ''' Returns the control's binding collection as Object, ready for AddBindings.
    ''' </summary>
    Friend Shared Function GetControlDataBindings(c As Object) As Object
        Return DirectCast(c, XRControl).DataBindings
    End Function
    ''' <summary>
    ''' XRTableCell derives from XRLabel, so table cells pass this cast as well as plain labels.
    ''' True lets text wrap onto extra lines.
    ''' </summary>
    Friend Shared Sub SetLabelMultiline(c As Object, e As Boolean)
        DirectCast(c, XRLabel).Multiline = e
    End Sub
    ''' <summary>
    ''' Header-table cell getters, interleaved with the other helpers; each still reads exactly one
    ''' report field.
    ''' </summary>
    Friend Shared Function GetXrTableCell79(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell79
    End Function
    ''' <summary>
    ''' Same StylePriority target; True makes the control's own TextAlignment take precedence over a
    ''' style.
    ''' </summary>
    Friend Shared Sub SetPriorityUseTextAlignment(c As Object, e As Boolean)
        DirectCast(c, StylePriority).UseTextAlignment = e
    End Sub
    Friend Shared Function GetXrTableCell82(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell82
    End Function
    Friend Shared Function GetXrTableCell84(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell84
    End Function
    ''' <summary>
    ''' Returns a fixed System.Drawing colour as a value, in a form that can go straight to
    ''' SetControlBackColor or SetControlForeColor.
    ''' </summary>
    Friend Shared Function GetLightGray() As Global.System.Drawing.Color
        Return Global.System.Drawing.Color.LightGray
    End Function
    Friend Shared Function GetXrTableCell88(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell88
    End Function
    Friend Shared Function GetXrTableCell94(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell94
    End Function
    ''' <summary>
    ''' Returns the page header band; it is a Band, so the band helpers apply, and it is an
    ''' XRControl, so GetControlControls applies.
    ''' </summary>
    Friend Shared Function GetPageHeader(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).PageHeader
    End Function
    ''' <summary>
    ''' Returns the XRControlCollection of a band or container, the target AddControls expects.
    ''' </summary>
    Friend Shared Function GetControlControls(c As Object) As Object
        Return DirectCast(c, XRControl).Controls
    End Function
    ''' <summary>
    ''' Returns the BoekjaarLabel and Raporttitel controls under the field names the report
    ''' declares.
    ''' </summary>
    Friend Shared Function GetBoekjaarLabel(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).BoekjaarLabel
    End Function
    Friend Shared Function GetRaporttitel(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).Raporttitel
    End Function
    ''' <summary>
    ''' Returns the WinControlContainer1 field; like the other getters it does not create the
    ''' control if the field is empty.
    ''' </summary>
    Friend Shared Function GetWinControlContainer1(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).WinControlContainer1
    End Function
    ''' <summary>
    ''' Appends e, which must be an XRControl array, to the parent's children in array order.
    ''' </summary>
    Friend Shared Sub AddControls(c As Object, e As Object)
        DirectCast(c, XRControlCollection).AddRange(DirectCast(e, XRControl()))
    End Sub
    ''' <summary>
    ''' e must be a System.Drawing.Font or Nothing; no conversion from other types is attempted.
    ''' </summary>
    Friend Shared Sub SetControlFont(c As Object, e As Object)
        DirectCast(c, XRControl).Font = DirectCast(e, Global.System.Drawing.Font)
    End Sub
    ''' <summary>
    ''' Same StylePriority target; True makes the control's own Font take precedence over a style.
    ''' </summary>
    Friend Shared Sub SetPriorityUseFont(c As Object, e As Boolean)
        DirectCast(c, StylePriority).UseFont = e
    End Sub
    ''' <summary>
    ''' Vertical anchoring keeps the control's distance to the chosen band edges when the band's
    ''' height changes. For example, Both stretches it along with the band.
    ''' </summary>
    Friend Shared Sub SetControlAnchorVertical(c As Object, e As VerticalAnchorStyles)
        DirectCast(c, XRControl).AnchorVertical = e
    End Sub
    ''' <summary>
    ''' Row getters, returned in the order the report's layout needs them, which is not numeric
    ''' order.
    ''' </summary>
    Friend Shared Function GetXrTableRow2(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableRow2
    End Function
    Friend Shared Function GetXrTableRow1(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableRow1
    End Function
    Friend Shared Function GetXrTableRow3(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableRow3
    End Function
    Friend Shared Function GetXrTableCell25(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell25
    End Function
    Friend Shared Function GetXrTableCell26(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell26
    End Function
    Friend Shared Function GetXrTableCell33(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell33
    End Function
    Friend Shared Function GetXrTableCell34(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell34
    End Function
    Friend Shared Function GetXrTableCell35(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell35
    End Function
    Friend Shared Function GetXrTableCell40(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell40
    End Function
    Friend Shared Function GetXrTableCell32(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell32
    End Function
    ''' <summary>
    ''' Returns a row's XRTableCellCollection, the first argument AddTableCells expects. c must be
    ''' an XRTableRow.
    ''' </summary>
    Friend Shared Function GetRowCells(c As Object) As Object
        Return DirectCast(c, XRTableRow).Cells
    End Function
    Friend Shared Function GetXrTableCell13(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell13
    End Function
    Friend Shared Function GetXrTableCell14(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell14
    End Function
    Friend Shared Function GetXrTableCell4(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell4
    End Function
    Friend Shared Function GetXrTableCell5(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell5
    End Function
    Friend Shared Function GetXrTableCell15(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell15
    End Function
    Friend Shared Function GetXrTableCell1(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell1
    End Function
    Friend Shared Function GetXrTableCell11(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell11
    End Function
    Friend Shared Function GetXrTableCell20(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell20
    End Function
    Friend Shared Function GetXrTableCell21(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell21
    End Function
    Friend Shared Function GetXrTableCell22(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell22
    End Function
    Friend Shared Function GetXrTableCell24(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell24
    End Function
    Friend Shared Function GetXrTableCell3(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell3
    End Function
    ''' <summary>
    ''' Fixed colour constants, returned by value so they can be passed to the colour setters.
    ''' </summary>
    Friend Shared Function GetBlue() As Global.System.Drawing.Color
        Return Global.System.Drawing.Color.Blue
    End Function
    Friend Shared Function GetWhite() As Global.System.Drawing.Color
        Return Global.System.Drawing.Color.White
    End Function
    ''' <summary>
    ''' ForeColor only overrides a style's text colour when SetPriorityUseForeColor is True.
    ''' </summary>
    Friend Shared Sub SetControlForeColor(c As Object, e As Global.System.Drawing.Color)
        DirectCast(c, XRControl).ForeColor = e
    End Sub
    ''' <summary>
    ''' Same StylePriority target; True makes the control's own ForeColor take precedence over a
    ''' style.
    ''' </summary>
    Friend Shared Sub SetPriorityUseForeColor(c As Object, e As Boolean)
        DirectCast(c, StylePriority).UseForeColor = e
    End Sub
    Friend Shared Function GetXrTableCell10(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell10
    End Function
    Friend Shared Function GetXrTableCell16(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell16
    End Function
    Friend Shared Function GetXrTableCell17(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell17
    End Function
    Friend Shared Function GetXrTableCell18(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell18
    End Function
    Friend Shared Function GetXrTableCell19(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell19
    End Function
    Friend Shared Function GetXrTableCell2(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell2
    End Function
    Friend Shared Function GetXrTableCell12(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell12
    End Function
    Friend Shared Function GetXrTableCell23(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell23
    End Function
    Friend Shared Function GetXrTableCell7(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell7
    End Function
    Friend Shared Function GetXrTableCell8(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell8
    End Function
    Friend Shared Function GetXrTableCell29(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell29
    End Function
    Friend Shared Function GetXrTableCell30(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell30
    End Function
    Friend Shared Function GetXrTableCell36(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell36
    End Function
    Friend Shared Function GetXrTableCell37(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell37
    End Function
    Friend Shared Function GetXrTableCell38(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell38
    End Function
    Friend Shared Function GetXrTableCell39(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell39
    End Function
    Friend Shared Function GetXrTableCell41(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell41
    End Function
    Friend Shared Function GetXrTableCell43(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell43
    End Function
    Friend Shared Function GetXrTableCell44(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell44
    End Function
    Friend Shared Function GetXrTableCell45(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell45
    End Function
    Friend Shared Function GetXrTableCell46(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell46
    End Function
    Friend Shared Function GetXrTableCell47(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell47
    End Function
    Friend Shared Function GetXrTableCell6(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell6
    End Function
    Friend Shared Function GetXrTableCell9(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell9
    End Function
    Friend Shared Function GetXrTableCell27(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell27
    End Function
    Friend Shared Function GetXrTableCell28(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell28
    End Function
    Friend Shared Function GetXrTableCell31(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell31
    End Function
    Friend Shared Function GetXrTableCell42(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).XrTableCell42
    End Function
    ''' <summary>
    ''' Returns the report's LLBLGen entity collection field as Object. The collection helpers below
    ''' then configure it.
    ''' </summary>
    Friend Shared Function GetAdministratieInstellingenEntityCollection(c As Object) As Object
        Return DirectCast(c, TotaaloverzichtVakantiedagenReport).AdministratieInstellingenEntityCollection
    End Function
    ''' <summary>
    ''' c must be an EntityCollectionBase2(Of EntityBase2) and e a Context or Nothing. The context
    ''' is the LLBLGen object the collection's entities are registered with.
    ''' </summary>
    Friend Shared Sub SetActiveContext(c As Object, e As Object)
        DirectCast(c, EntityCollectionBase2(Of EntityBase2)).ActiveContext = DirectCast(e, Context)
    End Sub
    ''' <summary>
    ''' c must be a CollectionCore(Of EntityBase2). This flag, like AllowNew and AllowRemove below,
    ''' sets what the collection reports to data-bound controls about editing its entities.
    ''' </summary>
    Friend Shared Sub SetAllowEdit(c As Object, e As Boolean)
        DirectCast(c, CollectionCore(Of EntityBase2)).AllowEdit = e
    End Sub
    ''' <summary>
    ''' Controls whether data-bound controls may add new entities through the collection.
    ''' </summary>
    Friend Shared Sub SetAllowNew(c As Object, e As Boolean)
        DirectCast(c, CollectionCore(Of EntityBase2)).AllowNew = e
    End Sub
    ''' <summary>
    ''' Controls whether data-bound controls may remove entities through the collection.
    ''' </summary>
    Friend Shared Sub SetAllowRemove(c As Object, e As Boolean)
        DirectCast(c, CollectionCore(Of EntityBase2)).AllowRemove = e
    End Sub
    ''' <summary>
    ''' Sets how many entries the collection reserves space for. The number of entities it holds is
    ''' unchanged.
    ''' </summary>
    Friend Shared Sub SetCapacity(c As Object, e As Integer)
        DirectCast(c, CollectionCore(Of EntityBase2)).Capacity = e
    End Sub

End Class
