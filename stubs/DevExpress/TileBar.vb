' Stand-in for DevExpress's tile bar: each item of its groups is a tile, top to bottom, showing its
' element's text and image in the item's colours and font; a click on a tile raises its ItemClick.
Namespace XtraBars.Navigation

    Public Enum TileBarItemSize
        Wide
    End Enum

    Public Class DropDownOptions
        Public Property BeakColor As Color
    End Class

    Public Class TileBar
        Inherits FlowLayoutPanel
        Public ReadOnly Property Groups As New List(Of TileBarGroup)
        Public ReadOnly Property DropDownOptions As New DropDownOptions
        Public Property AllowDrag As Boolean
        Public Property MaxId As Integer
        Public Property Orientation As Orientation
        Public Property ScrollMode As XtraEditors.TileControlScrollMode

        Protected Overrides Sub OnCreateControl()
            FlowDirection = If(Orientation = Orientation.Vertical, FlowDirection.TopDown, FlowDirection.LeftToRight)
            For Each group In Groups
                For Each item In group.Items
                    ' ItemSize is ignored here: every tile is made the bar's client width less 6
                    ' by 60 pixels, whatever its size setting.
                    item.Size = New Size(ClientSize.Width - 6, 60)
                    Controls.Add(item)
                Next
            Next
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class TileBarGroup
        Inherits Component
        Public Property Name As String
        Public ReadOnly Property Items As New List(Of TileBarItem)
    End Class

    Public Class TileBarItem
        Inherits Button
        Public Event ItemClick(sender As Object, e As XtraEditors.TileItemEventArgs)
        Public ReadOnly Property AppearanceItem As New TileItemAppearances
        Public ReadOnly Property DropDownOptions As New DropDownOptions
        Public ReadOnly Property Elements As New List(Of XtraEditors.TileItemElement)
        Public Property Id As Integer
        Public Property ItemSize As TileBarItemSize

        Protected Overrides Sub OnCreateControl()
            AppearanceItem.Normal.ApplyTo(Me)
            ' Each element overwrites the button's text and image, so only the last element shows,
            ' whereas a DevExpress tile draws all of its elements.
            For Each element In Elements
                Text = element.Text
                TextAlign = element.TextAlignment
                Image = element.Image
                ImageAlign = element.ImageAlignment
            Next
            MyBase.OnCreateControl()
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            ' The arguments carry no item here, unlike DevExpress, whose TileItemEventArgs names
            ' the clicked tile.
            RaiseEvent ItemClick(Me, New XtraEditors.TileItemEventArgs)
        End Sub
    End Class

    Public Class TileItemAppearances
        Public ReadOnly Property Normal As New Utils.AppearanceObject
    End Class

End Namespace

Namespace XtraEditors

    Public Class TileItemElement
        Public Property Image As Image
        Public Property ImageAlignment As TileItemContentAlignment
        Public Property ImageScaleMode As TileItemImageScaleMode
        Public Property Text As String
        Public Property TextAlignment As TileItemContentAlignment
    End Class

    Public Enum TileItemContentAlignment
        MiddleLeft = ContentAlignment.MiddleLeft
        MiddleRight = ContentAlignment.MiddleRight
    End Enum

    Public Enum TileItemImageScaleMode
        Squeeze
    End Enum

    Public Enum TileControlScrollMode
        ScrollButtons
    End Enum

    Public Class TileItemEventArgs
        Inherits EventArgs
    End Class

End Namespace
