' Stand-in for DevExpress XtraEditors: plain editors on the nearest System.Windows.Forms controls, each with an
' EditValue property and EditValueChanged event, so that Binding("EditValue", ...) reads and writes.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.Utils
    ''' <summary>The designer's collections: a list with AddRange.</summary>
    Public Class ItemCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Public Sub AddRange(items As IEnumerable(Of T))
            For Each entry In items
                Add(entry)
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits Form
    End Class

    ''' <summary>
    ''' Shows a message box. A test sets Answer to reply without a window; the text shown last stays in LastText.
    ''' </summary>
    Public NotInheritable Class XtraMessageBox
        Public Shared Property Answer As DialogResult?
        Public Shared Property LastText As String

        Public Shared Function Show(text As String, Optional caption As String = "", Optional buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                    Optional icon As MessageBoxIcon = MessageBoxIcon.None) As DialogResult
            LastText = text
            ' When a test has set Answer, that value is returned without any window, whereas
            ' DevExpress's XtraMessageBox.Show always shows the dialog; LastText is kept either
            ' way.
            If Answer.HasValue Then Return Answer.Value
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

    Public Enum ImageLocation
        [Default]
        MiddleCenter
    End Enum

    Public Class TextEdit
        Inherits TextBox

        Private m_value As Object
        Private m_showing As Boolean
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            m_properties = CreateProperties()
        End Sub

        Protected m_properties As RepositoryItemTextEdit
        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit()
        End Function
        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return m_properties
            End Get
        End Property
        Public Property StyleController As Object

        Public Property EditValue As Object
            Get
                Return m_value
            End Get
            Set(value As Object)
                m_value = value
                m_showing = True
                Text = FormatValue(value)
                m_showing = False
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overridable Function FormatValue(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            ' Only numeric masks starting with "n" are used, and only to format a Decimal for
            ' display; the mask does not restrict what can be typed, unlike DevExpress, where the
            ' mask controls input.
            If TypeOf value Is Decimal AndAlso Properties.Mask.EditMask.StartsWith("n") Then Return CDec(value).ToString(Properties.Mask.EditMask)
            Return value.ToString()
        End Function

        Protected Overridable Function ParseText(text As String) As Object
            If Properties.Mask.MaskType <> Mask.MaskType.Numeric Then Return text
            Dim number As Decimal
            Return If(Decimal.TryParse(text, number), CObj(number), Nothing)
        End Function

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If m_showing Then Return
            m_value = ParseText(Text)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ' Properties.ReadOnly is copied only once, when the control is created, so setting it
            ' later has no effect here; in DevExpress a change to Properties.ReadOnly applies to
            ' the editor at once.
            If Properties.ReadOnly Then [ReadOnly] = True
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Public Sub New()
            Multiline = True
            ScrollBars = ScrollBars.Vertical
        End Sub
    End Class

    ''' <summary>A numeric text editor: its EditValue is a Decimal.</summary>
    Public Class CalcEdit
        Inherits TextEdit
        Protected Overrides Function ParseText(text As String) As Object
            Dim number As Decimal
            Return If(Decimal.TryParse(text, number), CObj(number), Nothing)
        End Function
    End Class

    Public Class SpinEdit
        Inherits CalcEdit
    End Class

    ''' <summary>A date text editor (dd-MM-yyyy): its EditValue is a Date, or Nothing when empty.</summary>
    Public Class DateEdit
        Inherits TextEdit
        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemDateEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return CType(m_properties, RepositoryItemDateEdit)
            End Get
        End Property
        Protected Overrides Function FormatValue(value As Object) As String
            If TypeOf value Is Date Then Return CDate(value).ToString("dd-MM-yyyy")
            Return MyBase.FormatValue(value)
        End Function
        Protected Overrides Function ParseText(text As String) As Object
            Dim d As Date
            Return If(Date.TryParseExact(text, "dd-MM-yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d), CObj(d), Nothing)
        End Function
    End Class

    ''' <summary>A drop-down list over Properties.DataSource: shows DisplayMember, its EditValue is the ValueMember (the item when that is empty).</summary>
    Public Class LookUpEdit
        Inherits ComboBox

        Private m_value As Object
        Private m_showing As Boolean
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            FormattingEnabled = True
            AddHandler Properties.Changed, AddressOf ApplyProperties
        End Sub

        Public ReadOnly Property Properties As New RepositoryItemLookUpEdit()
        Public Property StyleController As Object

        Public Property EditValue As Object
            Get
                Return m_value
            End Get
            Set(value As Object)
                m_value = value
                ShowValue()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ApplyProperties(sender As Object, e As EventArgs)
            m_showing = True
            DisplayMember = Properties.DisplayMember
            ValueMember = Properties.ValueMember
            DataSource = Properties.DataSource
            m_showing = False
            ShowValue()
        End Sub

        Private Sub ShowValue()
            m_showing = True
            If m_value Is Nothing OrElse IsDBNull(m_value) OrElse DataManager Is Nothing Then
                SelectedIndex = -1
            ElseIf ValueMember = "" Then
                SelectedItem = m_value
            Else
                SelectedValue = m_value
            End If
            m_showing = False
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            ShowValue()
        End Sub

        ''' <summary>Rebuilding the items on a change of the list (items added, sorted) clears the selection: show the value again.</summary>
        Protected Overrides Sub SetItemsCore(items As IList)
            MyBase.SetItemsCore(items)
            If Not m_showing Then ShowValue()
        End Sub

        ''' <summary>Shows an item as its visible Columns, when more than one is set and all are its properties.</summary>
        Protected Overrides Sub OnFormat(e As ListControlConvertEventArgs)
            MyBase.OnFormat(e)
            Dim props = ListBindingHelper.GetListItemProperties(DataSource)
            Dim shown = Properties.Columns.Where(Function(c) c.Visible).Select(Function(c) props.Find(c.FieldName, False)).ToList()
            If shown.Count > 1 AndAlso Not shown.Contains(Nothing) Then e.Value = String.Join(" ", shown.Select(Function(p) p.GetValue(e.ListItem)))
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If m_showing OrElse SelectedIndex < 0 Then Return
            m_value = SelectedValue
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public Event EditValueChanged As EventHandler
        Public ReadOnly Property Properties As New RepositoryItemCheckEdit()
        Public Property StyleController As Object

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ' The caption is copied only when the control is created, so a later change to
            ' Properties.Caption is not shown, unlike DevExpress, where it shows at once.
            Text = Properties.Caption
        End Sub
    End Class

    ''' <summary>Shows an image; its EditValue is the image's bytes (or an Image).</summary>
    Public Class PictureEdit
        Inherits PictureBox

        Private m_value As Object
        Public Event EditValueChanged As EventHandler
        Public ReadOnly Property Properties As New RepositoryItemPictureEdit()
        Public Property StyleController As Object

        Public Property EditValue As Object
            Get
                Return m_value
            End Get
            Set(value As Object)
                m_value = value
                ' Zoom is set on every assignment whatever Properties.SizeMode holds, whereas
                ' DevExpress's PictureEdit sizes the image by Properties.SizeMode, which defaults
                ' to Clip.
                SizeMode = PictureBoxSizeMode.Zoom
                If TypeOf value Is Byte() AndAlso CType(value, Byte()).Length > 0 Then
                    Image = Image.FromStream(New IO.MemoryStream(CType(value, Byte())))
                Else
                    Image = TryCast(value, Image)
                End If
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class LabelControl
        Inherits Label
    End Class

    Public Class SimpleButton
        Inherits Button
    End Class

    Public Class CheckButton
        Inherits CheckBox
        Public Sub New()
            Appearance = System.Windows.Forms.Appearance.Button
        End Sub
        Public Property AllowFocus As Boolean = True
        Public Property StyleController As Object
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        Numeric
        DateTime
    End Enum

    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As MaskType
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Ellipsis
        Combo
        Glyph
        Delete
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
    End Enum

    Public Enum FilterButtonShowMode
        [Default]
        Button
    End Enum

    Public Class EditorButton
        Public Sub New()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageLocation As ImageLocation, image As Image, shortcut As DevExpress.Utils.KeyShortcut,
                       appearance As DevExpress.Utils.AppearanceObject, toolTip As String, tag As Object, superTip As Object, enableImageTransparency As Boolean)
            ' Every argument after caption is ignored, unlike DevExpress, where the button keeps
            ' its width, image, tool tip and the rest.
            Me.Kind = kind
            Me.Caption = caption
        End Sub
        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class LookUpColumnInfo
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName
            Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As DevExpress.Utils.FormatType, formatString As String, visible As Boolean, alignment As DevExpress.Utils.HorzAlignment)
            ' Width, format type, format string and alignment are dropped and only visible is
            ' kept, unlike DevExpress, which stores them all.
            Me.New(fieldName, caption)
            Me.Visible = visible
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As DevExpress.Utils.FormatType, formatString As String, visible As Boolean, alignment As DevExpress.Utils.HorzAlignment, sortOrder As DevExpress.Data.ColumnSortOrder)
            ' The sort order is dropped as well.
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment)
        End Sub
        Public Property FieldName As String
        Public Property Caption As String
        Public Property Visible As Boolean = True
    End Class

    Public Class ImageComboBoxItem
        Public Sub New(description As String, value As Object)
            Me.Description = description
            Me.Value = value
        End Sub
        Public Property Description As String
        Public Property Value As Object
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        ''' <summary>Raised when a property that the owning editor shows changes.</summary>
        Public Event Changed As EventHandler
        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property NullText As String = ""
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Buttons As New DevExpress.Utils.ItemCollection(Of DevExpress.XtraEditors.Controls.EditorButton)()
        Public ReadOnly Property Mask As New DevExpress.XtraEditors.Mask.MaskProperties()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public Event ButtonClick As DevExpress.XtraEditors.Controls.ButtonPressedEventHandler
        ''' <summary>Raises ButtonClick, as a click on the button does.</summary>
        Public Sub PerformClick(button As DevExpress.XtraEditors.Controls.EditorButton)
            RaiseEvent ButtonClick(Me, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(button))
        End Sub
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property VistaTimeProperties As New RepositoryItemButtonEdit()
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit

        Private m_dataSource As Object
        Private m_displayMember As String = ""
        Private m_valueMember As String = ""
        Public Property DataSource As Object
            Get
                Return m_dataSource
            End Get
            Set(value As Object)
                m_dataSource = value
                OnChanged()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return m_displayMember
            End Get
            Set(value As String)
                m_displayMember = value
                OnChanged()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return m_valueMember
            End Get
            Set(value As String)
                m_valueMember = value
                OnChanged()
            End Set
        End Property
        Public ReadOnly Property Columns As New DevExpress.Utils.ItemCollection(Of DevExpress.XtraEditors.Controls.LookUpColumnInfo)()
        Public Property DropDownRows As Integer
        Public Property PopupSizeable As Boolean
        Public Property PopupWidth As Integer
        Public Property ShowFooter As Boolean
        Public Property ShowHeader As Boolean
        Public Property ImmediatePopup As Boolean
        Public Property SortColumnIndex As Integer
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property Items As New DevExpress.Utils.ItemCollection(Of DevExpress.XtraEditors.Controls.ImageComboBoxItem)()
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Public Property Caption As String = ""
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Public Property SizeMode As DevExpress.XtraEditors.Controls.PictureSizeMode
    End Class
End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider
    Public Enum ValidationMode
        [Default]
        Auto
        Manual
    End Enum

    ''' <summary>The designers' error provider: it holds its settings; the program sets no errors on it.</summary>
    Public Class DXErrorProvider
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property ContainerControl As ContainerControl
        Public Property DataSource As Object
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum ConditionOperator
        None
        IsNotBlank
    End Enum

    ''' <summary>A condition on a control's EditValue; IsNotBlank: not Nothing, DBNull or blank text.</summary>
    Public Class ConditionValidationRule
        Public Property ConditionOperator As ConditionOperator
        Public Property ErrorText As String = ""
        Public Function Validate(control As Control) As Boolean
            Dim value = CallByName(control, "EditValue", CallType.Get)
            Return ConditionOperator <> ConditionOperator.IsNotBlank OrElse Not (value Is Nothing OrElse IsDBNull(value) OrElse value.ToString().Trim() = "")
        End Function
    End Class

    ''' <summary>Checks the rules set on controls; Validate shows the ErrorText of each broken rule beside its control.</summary>
    Public Class DXValidationProvider
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_rules As New Dictionary(Of Control, ConditionValidationRule)()
        Private ReadOnly m_provider As New ErrorProvider()
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        ''' <summary>
        ''' ValidationMode is only stored, so errors appear only when Validate is called, unlike
        ''' DevExpress, where Auto mode validates controls on its own.
        ''' </summary>
        Public Property ValidationMode As ValidationMode
        Public Sub SetValidationRule(control As Control, rule As ConditionValidationRule)
            m_rules(control) = rule
        End Sub
        Public Function Validate() As Boolean
            For Each pair In m_rules
                m_provider.SetError(pair.Key, If(pair.Value.Validate(pair.Key), "", pair.Value.ErrorText))
            Next
            Return m_rules.Keys.All(Function(control) m_provider.GetError(control) = "")
        End Function
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
