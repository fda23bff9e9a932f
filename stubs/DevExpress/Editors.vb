' Stand-ins for DevExpress's document editors, each on the Windows Forms control that does its work:
' rich text on a RichTextBox, a sheet on a DataGridView; a PDF renderer is not rebuilt, its viewer is a
' plain blank area.
Namespace XtraRichEdit

    Public Class RichEditControl
        Inherits RichTextBox
    End Class

End Namespace

Namespace XtraSpreadsheet

    ''' <summary>A blank sheet whose cells take typing, columns lettered A to Z and rows numbered from 1.</summary>
    Public Class SpreadsheetControl
        Inherits DataGridView

        Public Sub New()
            For column = 0 To 25
                Dim letter = ChrW(AscW("A"c) + column)
                Columns.Add(letter, letter)
            Next
            Rows.Add(100)
            For Each row As DataGridViewRow In Rows
                row.HeaderCell.Value = (row.Index + 1).ToString()
            Next
            RowHeadersWidth = 60
        End Sub
    End Class

End Namespace

Namespace XtraPdfViewer

    Public Class PdfViewer
        Inherits Panel

        Public Sub New()
            BackColor = SystemColors.AppWorkspace
        End Sub
    End Class

End Namespace
