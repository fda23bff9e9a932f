' Stand-in for DevExpress's tab control: a strip of headers over the page shown, each header a button
' that shows its page, followed by a close button when ClosePageButtonShowMode asks for one. A click on
' that button raises CloseButtonClick; the page stays until the handler removes it.
Imports System.Collections.ObjectModel

Namespace XtraTab

    Public Enum ClosePageButtonShowMode
        [Default]
        InAllTabPageHeaders
    End Enum

    Public Class XtraTabPage
        Inherits Panel
    End Class

    Public Class XtraTabControl
        Inherits Utils.InitializablePanel
        Public Event CloseButtonClick As EventHandler
        Public Property ClosePageButtonShowMode As ClosePageButtonShowMode
        Public ReadOnly Property TabPages As XtraTabPageCollection
        Private ReadOnly headers As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True}

        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
        End Sub

        ''' <summary>Lays out the headers and pages again, showing the given page, or the last one when that is gone.</summary>
        Friend Sub ShowPage(page As XtraTabPage)
            Dim shown = If(TabPages.Contains(page), page, TabPages.LastOrDefault())
            headers.Controls.Clear()
            Controls.Clear()
            For Each tabPage In TabPages
                tabPage.Dock = DockStyle.Fill
                tabPage.Visible = tabPage Is shown
                Controls.Add(tabPage)
                Dim header As New Button With {.Text = tabPage.Text, .AutoSize = True}
                AddHandler header.Click, Sub() ShowPage(tabPage)
                headers.Controls.Add(header)
                If ClosePageButtonShowMode = ClosePageButtonShowMode.InAllTabPageHeaders Then
                    Dim close As New Button With {.Text = "x", .Width = 24, .Tag = tabPage}
                    AddHandler close.Click, Sub() RaiseEvent CloseButtonClick(Me, New ViewInfo.ClosePageButtonEventArgs(tabPage))
                    headers.Controls.Add(close)
                End If
            Next
            Controls.Add(headers)
        End Sub
    End Class

    Public Class XtraTabPageCollection
        Inherits Collection(Of XtraTabPage)
        Private ReadOnly owner As XtraTabControl

        Public Sub New(owner As XtraTabControl)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, page As XtraTabPage)
            MyBase.InsertItem(index, page)
            owner.ShowPage(page)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            owner.ShowPage(Nothing)
        End Sub
    End Class

End Namespace

Namespace XtraTab.ViewInfo

    Public Class ClosePageButtonEventArgs
        Inherits EventArgs
        Public ReadOnly Property Page As XtraTabPage

        Public Sub New(page As XtraTabPage)
            Me.Page = page
        End Sub
    End Class

End Namespace
