Namespace Global.modFunciones

    ''' <summary>Layout helpers: a progress bar form shown while a long task runs.</summary>
    Public Class ClsLayout

        ''' <summary>
        ''' Holds the one progress form this instance shows; it is Nothing when none is open.
        ''' </summary>
        Private frmProgreso As Form

        Public Sub AbrirBarraProgreso(maximo As Integer, mensaje As String, estilo As ProgressBarStyle)
            ' Closes any form left open by an earlier call, so each instance has at most one
            ' progress form.
            CerrarBarraProgreso()
            frmProgreso = FuncUtiles.FormularioProgreso(New ProgressBar With {.Maximum = maximo, .Style = estilo, .MarqueeAnimationSpeed = 30}, New Label With {.Text = mensaje})
            frmProgreso.TopMost = True
            frmProgreso.Show()
            frmProgreso.Refresh()
        End Sub

        Public Sub CerrarBarraProgreso()
            ' CerrarBarraDeProgreso returns at once on Nothing or a disposed form, so closing with
            ' no open bar does nothing.
            FuncUtiles.CerrarBarraDeProgreso(frmProgreso)
            frmProgreso = Nothing
        End Sub

    End Class

End Namespace
