Imports modReportes

Namespace Global.modEntities

    ''' <summary>
    ''' Adds the filter controls of a report to the filter panel of FrmReportes, each at the form's
    ''' X/Y, and reads them back by name.
    ''' </summary>
    Public Class ClsReportes

        Private ReadOnly _Form As FrmReportes

        Public Sub New()
        End Sub

        Public Sub New(ByVal Form As FrmReportes)
            _Form = Form
        End Sub

    End Class

End Namespace
