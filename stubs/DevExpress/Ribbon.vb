' Stand-in for DevExpress's ribbon form, ribbon, status bar and look and feel: the ribbon and status bar
' are plain panels docked at the top and bottom, the ribbon showing the application icon; skins are not
' rebuilt, they only hold what they are given.
Namespace XtraBars

    Public Class BarItem
        Public Property Id As Integer
    End Class

End Namespace

Namespace XtraBars.Ribbon

    Public Class RibbonForm
        Inherits Form
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
    End Class

    Public Class RibbonControl
        Inherits Utils.InitializablePanel
        Public Property ApplicationIcon As Image
        Public ReadOnly Property ExpandCollapseItem As New BarItem
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property MaxItemId As Integer
        Public Property StatusBar As RibbonStatusBar

        Public Sub New()
            Dock = DockStyle.Top
            BackColor = SystemColors.ControlDark
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ApplicationIcon IsNot Nothing Then e.Graphics.DrawImage(ApplicationIcon, 8, 8)
        End Sub
    End Class

    Public Class RibbonStatusBar
        Inherits Panel
        Public Property Ribbon As RibbonControl

        Public Sub New()
            Dock = DockStyle.Bottom
            BackColor = SystemColors.ControlDark
        End Sub
    End Class

End Namespace

Namespace LookAndFeel

    Public Class DefaultLookAndFeel
        Inherits Component
        Public ReadOnly Property LookAndFeel As New Skin

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class Skin
        Public Property SkinName As String
    End Class

End Namespace
