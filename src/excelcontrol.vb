''' <summary>
''' Excel tab: one sheet editor, docked to fill the control.
''' </summary>
Public Class excelcontrol

End Class
