' Stand-in for DevExpress XtraLayout and XtraDataLayout: the designer places the controls; the layout control shows
' each visible item's Text beside its control and a frame with the caption of each captioned group.
Namespace DevExpress.XtraLayout.Utils
    Public Class Padding
        ''' <summary>
        ''' The four values are dropped in this stub, unlike DevExpress, whose Padding keeps them as
        ''' its Left, Right, Top and Bottom.
        ''' </summary>
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraLayout
    Public Enum SizeConstraintsType
        [Default]
        Custom
    End Enum

    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Text As String = ""
        Public Property CustomizationFormText As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextSize As Size
        Public Property TextVisible As Boolean = True
        Public Property TextLocation As DevExpress.Utils.Locations
        Public Property TextToControlDistance As Integer
        Public Property MaxSize As Size
        Public Property MinSize As Size
        Public Property Padding As DevExpress.XtraLayout.Utils.Padding
        Public Property SizeConstraintsType As SizeConstraintsType

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Public Property Control As Control
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Public ReadOnly Property Items As New DevExpress.Utils.ItemCollection(Of BaseLayoutItem)()
    End Class

    Public Class OptionsView
        Public Property HighlightFocusedItem As Boolean
    End Class

    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Property Root As LayoutControlGroup
        Public ReadOnly Property HiddenItems As New DevExpress.Utils.ItemCollection(Of BaseLayoutItem)()
        Public ReadOnly Property OptionsView As New OptionsView()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' This stub never positions or sizes controls from the items' Location and Size, unlike
        ''' the DevExpress layout control, which arranges them; here it only hides the hidden items'
        ''' controls and adds captions and group frames around controls where the designer put them.
        ''' </summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            For Each hidden In HiddenItems.OfType(Of LayoutControlItem)()
                If hidden.Control IsNot Nothing Then hidden.Control.Visible = False
            Next
            If Root IsNot Nothing Then Arrange(Root)
        End Sub

        ''' <summary>Adds the captions of the group's items and frames its captioned groups; returns the area they cover.</summary>
        Private Function Arrange(group As LayoutControlGroup) As Rectangle
            Dim area = Rectangle.Empty
            For Each item In group.Items
                Dim inner = TryCast(item, LayoutControlGroup)
                Dim control = If(TypeOf item Is LayoutControlItem, CType(item, LayoutControlItem).Control, Nothing)
                Dim covered = Rectangle.Empty
                If inner IsNot Nothing Then
                    covered = Arrange(inner)
                    If inner.TextVisible AndAlso Not covered.IsEmpty Then
                        covered = Rectangle.FromLTRB(covered.Left - 8, covered.Top - 20, covered.Right + 8, covered.Bottom + 6)
                        Dim frame As New GroupBox With {.Text = inner.Text, .Bounds = covered}
                        Controls.Add(frame)
                        frame.SendToBack()
                    End If
                ElseIf control IsNot Nothing AndAlso control.Visible Then
                    covered = control.Bounds
                    If item.TextVisible Then
                        Dim caption As New Label With {.Text = item.Text, .AutoSize = True}
                        Controls.Add(caption)
                        If item.TextLocation = DevExpress.Utils.Locations.Top Then
                            caption.Location = New Point(control.Left, control.Top - caption.PreferredHeight - 2)
                        Else
                            caption.Location = New Point(control.Left - caption.PreferredWidth - 4, control.Top + 3)
                        End If
                        caption.BringToFront()
                        covered = Rectangle.Union(covered, caption.Bounds)
                    End If
                End If
                If Not covered.IsEmpty Then area = If(area.IsEmpty, covered, Rectangle.Union(area, covered))
            Next
            Return area
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraDataLayout
    Public Class DataLayoutControl
        Inherits DevExpress.XtraLayout.LayoutControl
        Public Property DataSource As Object
    End Class
End Namespace
