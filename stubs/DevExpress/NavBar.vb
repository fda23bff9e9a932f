' Stand-in for DevExpress's navigation bar: the active group's caption over its control container;
' skins are not rebuilt, the view only holds its skin's name.
Namespace XtraNavBar

    Public Enum NavBarGroupStyle
        ControlContainer
    End Enum

    Public Class NavBarControl
        Inherits Utils.InitializablePanel
        Public Property ActiveGroup As NavBarGroup
        Public ReadOnly Property Groups As New List(Of NavBarGroup)
        Public ReadOnly Property OptionsNavPane As New NavPaneOptions
        Public Property View As ViewInfo.StandardSkinNavigationPaneViewInfoRegistrator

        ''' <summary>
        ''' Unlike DevExpress, which draws a header for every group in the navigation pane, this
        ''' stub lays out only the active group, with a plain Label for its caption.
        ''' </summary>
        Protected Overrides Sub OnCreateControl()
            ActiveGroup.ControlContainer.Dock = DockStyle.Fill
            Controls.Add(New Label With {.Text = ActiveGroup.Caption, .Dock = DockStyle.Top})
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class NavPaneOptions
        Public Property ExpandedWidth As Integer
    End Class

    Public Class NavBarGroup
        Inherits Component
        Public Property Caption As String
        Public Property ControlContainer As NavBarGroupControlContainer
        Public Property Expanded As Boolean
        Public Property GroupClientHeight As Integer
        Public Property GroupStyle As NavBarGroupStyle
        Public Property Name As String
    End Class

    Public Class NavBarGroupControlContainer
        Inherits Panel
        Public ReadOnly Property Appearance As New Utils.AppearanceObject

        Protected Overrides Sub OnCreateControl()
            Appearance.ApplyTo(Me)
            MyBase.OnCreateControl()
        End Sub
    End Class

End Namespace

Namespace XtraNavBar.ViewInfo

    Public Class StandardSkinNavigationPaneViewInfoRegistrator
        Public ReadOnly Property SkinName As String

        Public Sub New(skinName As String)
            Me.SkinName = skinName
        End Sub
    End Class

End Namespace
