Imports System.Reflection
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraTab

''' <summary>
''' Each job of the main window, driven as a user does: a click on a tile, typing, a click on a tab's close button.
''' </summary>
Public Class MainTests

    ''' <summary>
    ''' Showing the form creates its controls, so the stubs' OnCreateControl overrides add the tiles
    ''' and tab headers; DoEvents then pumps queued messages so any posted work has run before a
    ''' test inspects the form.
    ''' </summary>
    Private Shared Function Shown() As Main
        Dim main As New Main()
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' Collection.Add inserts at the end, so when the click opens a page, TabPages.Last is that new
    ''' page; when the click opens nothing, this returns whatever page was already last.
    ''' </summary>
    Private Shared Function Click(tile As Button) As XtraTabPage
        tile.PerformClick()
        Application.DoEvents()
        Return CType(tile.FindForm(), Main).XtraTabControl1.TabPages.Last()
    End Function

    <Fact>
    Public Sub StartShowsTheFourTilesWithTheirImages()
        Using main = Shown()
            Dim tiles = {main.TileBarItem1, main.TileBarItem2, main.TileBarItem3, main.TileBarItem4}
            ' Order matters: the bar's controls must be exactly these four tiles in this order, as
            ' TileBar's OnCreateControl adds each group's items in sequence.
            Assert.Equal(tiles, main.TileBar1.Controls.Cast(Of Control)())
            Assert.Equal({"New Word", "New Excel", "New PDF", "Upgrade"}, tiles.Select(Function(tile) tile.Text))
            Assert.Equal(New Drawing.Image() {My.Resources.worddoc, My.Resources.excelopen, My.Resources.pdfdoc, My.Resources.pandapro}, tiles.Select(Function(tile) tile.Image))
        End Using
    End Sub

    <Fact>
    Public Sub NewWordOpensItsOwnEditorThatKeepsTypedText()
        Using main = Shown()
            ' The same tile is clicked twice so the test can check that each page gets its own
            ' editor: text typed into the first must not appear in the second.
            Dim first = Click(main.TileBarItem1)
            Dim second = Click(main.TileBarItem1)
            Assert.Equal("LannoRex Word", first.Text)
            Dim editor = first.Controls.OfType(Of wordcontrol)().Single().Controls.OfType(Of RichEditControl)().Single()
            ' Under Xvfb with no window manager Mono's SendKeys finds no active window, so the text goes in at
            ' the caret, where a keystroke puts it.
            editor.SelectedText = "Dear reader"
            Assert.Equal("Dear reader", editor.Text)
            Assert.Equal("", second.Controls.OfType(Of wordcontrol)().Single().Controls.OfType(Of RichEditControl)().Single().Text)
        End Using
    End Sub

    <Fact>
    Public Sub NewExcelOpensASheetThatKeepsATypedValue()
        Using main = Shown()
            Dim page = Click(main.TileBarItem2)
            Assert.Equal("LannoRex Excel", page.Text)
            Dim sheet = page.Controls.OfType(Of excelcontrol)().Single().Controls.OfType(Of SpreadsheetControl)().Single()
            ' The DataGridView indexer takes column then row, so (1, 1) is the cell in column B,
            ' row 2.
            sheet.CurrentCell = sheet(1, 1)
            sheet.BeginEdit(True)
            ' The value goes through the editing control rather than straight into the cell, so
            ' EndEdit must commit it before it shows up as the cell's Value.
            sheet.EditingControl.Text = "42"
            sheet.EndEdit()
            Assert.Equal("42", sheet(1, 1).Value)
        End Using
    End Sub

    <Fact>
    Public Sub NewPdfOpensAPdfViewer()
        Using main = Shown()
            Dim page = Click(main.TileBarItem3)
            Assert.Equal("LannoRex PDF", page.Text)
            Assert.Single(page.Controls.OfType(Of pdfcontrol)().Single().Controls.OfType(Of PdfViewer)())
        End Using
    End Sub

    <Fact>
    Public Sub AThirdDocumentOfAnyKindIsRefusedWithTheFreeVersionMessage()
        ' Two documents are opened first so the third click is the one refused; the timer is
        ' needed because the refusal's message box is modal and holds PerformClick until it is
        ' closed, while the Windows Forms timer still ticks inside that modal loop every 200 ms.
        Using main = Shown(), closer As New Timer With {.Interval = 200}
            Click(main.TileBarItem1)
            Click(main.TileBarItem3)
            Dim message As String = Nothing
            ' Mono draws a message box's text itself and keeps it in the field msgbox_text.
            AddHandler closer.Tick, Sub()
                                        ' Any open form other than main is taken to be the message
                                        ' box; ticks before it appears do nothing.
                                        Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form IsNot main)
                                        If box Is Nothing Then Return
                                        ' If the box is never found or the field is missing,
                                        ' message stays Nothing and the StartsWith assertion
                                        ' fails.
                                        message = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                                        box.Close()
                                    End Sub
            closer.Start()
            main.TileBarItem2.PerformClick()
            Assert.Equal(2, main.XtraTabControl1.TabPages.Count)
            Assert.StartsWith("You can only open 2 documents with free version", message)
        End Using
    End Sub

    <Fact>
    Public Sub TheCloseButtonRemovesItsOwnPageAndFreesASlot()
        Using main = Shown()
            Dim word = Click(main.TileBarItem1)
            Dim pdf = Click(main.TileBarItem3)
            ' The header strip is the tab control's only FlowLayoutPanel, since pages are plain
            ' panels.
            Dim headers = main.XtraTabControl1.Controls.OfType(Of FlowLayoutPanel)().Single()
            ' Header buttons carry no Tag, so the Tag match picks out the close button of the Word
            ' page alone.
            headers.Controls.OfType(Of Button)().Single(Function(button) button.Tag Is word).PerformClick()
            ' The stub only raises CloseButtonClick, so the page's removal here comes from the
            ' form's handler.
            Assert.Equal({pdf}, main.XtraTabControl1.TabPages)
            ' Removing the page relays out the tab control, which clears its controls and leaves
            ' the removed page without a parent.
            Assert.Null(word.Parent)
            ' With one document closed, a third open now succeeds, which shows the limit counts
            ' open pages rather than clicks.
            Assert.Equal("LannoRex Excel", Click(main.TileBarItem2).Text)
            Assert.Equal(2, main.XtraTabControl1.TabPages.Count)
        End Using
    End Sub

End Class
