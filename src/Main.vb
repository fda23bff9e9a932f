' Main form that opens document editor controls as tabs from a tile bar. Each of three tiles
' builds one editor control, docks it in a new DevExpress tab page and adds that page to
' XtraTabControl1. A fourth tile opens a purchase page in the browser, and the tab control's close
' button removes and disposes a page. The three opening handlers share the rule that no page is
' added once two exist, and each reports exceptions in a message box.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Navigation
Public Class Main

    Private Sub TileBarItem1_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileBarItem1.ItemClick
        Try
            ' Only an exact count of two blocks a new page, so with one page open a click adds the
            ' second, and closing a tab brings the count back to one so another can be opened.
            If XtraTabControl1.TabPages.Count = 2 Then
                MsgBox("You can only open 2 documents with free version of this tool. Please upgrade the license to open unlimited documents.")
                Exit Sub
            End If
            Dim wc As New wordcontrol
            ' Filling the page makes the editor resize with the tab page instead of keeping its
            ' design size.
            wc.Dock = DockStyle.Fill
            Dim xtab As New DevExpress.XtraTab.XtraTabPage
            xtab.Text = "LannoRex Word"
            xtab.Controls.Add(wc)
            XtraTabControl1.TabPages.Add(xtab)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same limit and tab-building steps as the first tile, using an excelcontrol.
    ''' </summary>
    Private Sub TileBarItem2_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileBarItem2.ItemClick
        Try
            If XtraTabControl1.TabPages.Count = 2 Then
                MsgBox("You can only open 2 documents with free version of this tool. Please upgrade the license to open unlimited documents.")
                Exit Sub
            End If
            Dim ec As New excelcontrol
            ec.Dock = DockStyle.Fill
            Dim xtab As New DevExpress.XtraTab.XtraTabPage
            xtab.Text = "LannoRex Excel"
            xtab.Controls.Add(ec)
            XtraTabControl1.TabPages.Add(xtab)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same limit and tab-building steps again, using a pdfcontrol.
    ''' </summary>
    Private Sub TileBarItem3_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileBarItem3.ItemClick
        Try
            If XtraTabControl1.TabPages.Count = 2 Then
                MsgBox("You can only open 2 documents with free version of this tool. Please upgrade the license to open unlimited documents.")
                Exit Sub
            End If
            Dim pc As New pdfcontrol
            pc.Dock = DockStyle.Fill
            Dim xtab As New DevExpress.XtraTab.XtraTabPage
            xtab.Text = "LannoRex PDF"
            xtab.Controls.Add(pc)
            XtraTabControl1.TabPages.Add(xtab)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TileBarItem4_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileBarItem4.ItemClick
        Try
            System.Diagnostics.Process.Start("https://store.example/purchase")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub chktrial()
        Try
            If XtraTabControl1.TabPages.Count < 2 Then

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub XtraTabControl1_CloseButtonClick(sender As Object, e As EventArgs) Handles XtraTabControl1.CloseButtonClick
        Try
            ' If e is not a ClosePageButtonEventArgs, arg is Nothing, the next line throws, and
            ' the empty Catch leaves every page open without a message.
            Dim arg As DevExpress.XtraTab.ViewInfo.ClosePageButtonEventArgs = TryCast(e, DevExpress.XtraTab.ViewInfo.ClosePageButtonEventArgs)
            XtraTabControl1.TabPages.Remove(TryCast(arg.Page, DevExpress.XtraTab.XtraTabPage))
            ' Removing only detaches the page, so it is disposed with its document control.
            TryCast(arg.Page, DevExpress.XtraTab.XtraTabPage).Dispose()
        Catch ex As Exception
        End Try
    End Sub

End Class
