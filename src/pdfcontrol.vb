''' <summary>
''' PDF tab: one PDF viewer, docked to fill the control.
''' </summary>
Public Class pdfcontrol

End Class
