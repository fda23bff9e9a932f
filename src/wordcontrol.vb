''' <summary>
''' Word tab: one rich-text editor, docked to fill the control.
''' </summary>
Public Class wordcontrol

End Class
