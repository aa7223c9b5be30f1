' Stand-in for DevExpress XtraLayout and XtraDataLayout: the designer places the controls; the layout control shows
' each visible item's Text beside its control and a frame with the caption of each captioned group.
Namespace DevExpress.XtraLayout.Utils
    Public Class Padding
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

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            For Each hidden In HiddenItems.OfType(Of LayoutControlItem)()
                If hidden.Control IsNot Nothing Then hidden.Control.Visible = False
            Next
            If Root IsNot Nothing Then Arrange(Root, New Point(10, 10))
        End Sub

        ''' <summary>Adds the captions of the group's items; origin is where the group's items start.</summary>
        Private Sub Arrange(group As LayoutControlGroup, origin As Point)
            For Each item In group.Items
                Dim at As New Point(origin.X + item.Location.X, origin.Y + item.Location.Y)
                Dim inner = TryCast(item, LayoutControlGroup)
                Dim control = If(TypeOf item Is LayoutControlItem, CType(item, LayoutControlItem).Control, Nothing)
                If inner IsNot Nothing AndAlso inner.TextVisible Then
                    Dim frame As New GroupBox With {.Text = inner.Text, .Bounds = New Rectangle(at, inner.Size)}
                    Controls.Add(frame)
                    frame.SendToBack()
                    Arrange(inner, New Point(at.X + 11, at.Y + 32))
                ElseIf inner IsNot Nothing Then
                    Arrange(inner, at)
                ElseIf control IsNot Nothing AndAlso item.TextVisible Then
                    Dim caption As New Label With {.Text = item.Text, .AutoSize = True}
                    Controls.Add(caption)
                    If item.TextLocation = DevExpress.Utils.Locations.Top Then
                        caption.Location = New Point(control.Left, control.Top - caption.PreferredHeight - 2)
                    Else
                        caption.Location = New Point(control.Left - caption.PreferredWidth - 4, control.Top + 3)
                    End If
                    caption.BringToFront()
                End If
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraDataLayout
    Public Class DataLayoutControl
        Inherits DevExpress.XtraLayout.LayoutControl
        Public Property DataSource As Object
    End Class
End Namespace
