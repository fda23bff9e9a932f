' Stand-in for DevExpress: the pieces its other stand-ins share, appearances and a panel that takes
' the designer's BeginInit/EndInit.
Namespace Utils

    Public Class InitializablePanel
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Colours and font, each given to a control only where its Use option is set.</summary>
    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public ReadOnly Property Options As New AppearanceOptions

        Public Sub ApplyTo(target As Control)
            If Options.UseBackColor Then target.BackColor = BackColor
            If Options.UseForeColor Then target.ForeColor = ForeColor
            If Options.UseFont Then target.Font = Font
        End Sub
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
    End Class

End Namespace
