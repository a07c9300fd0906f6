Imports System.Reflection
Imports System.Windows.Forms

''' <summary>The message boxes and dialogs that a form opens while a test drives it.</summary>
Friend Module Dialogos

    ''' <summary>
    ''' Runs Accion and returns the texts of the message boxes it opened meanwhile, each closed as it is read
    ''' (Mono's message box draws its text itself, so it is read from its field). Another dialog is handed to
    ''' Atender, which answers it, or else read by its title and closed; forms shown modeless stay. The
    ''' timer goes with the call, also when Accion throws.
    ''' </summary>
    Friend Function Mensajes(Accion As Action, Optional Atender As Func(Of Form, Boolean) = Nothing) As List(Of String)
        Dim Textos As New List(Of String)
        Dim T As New Timer With {.Interval = 200}
        AddHandler T.Tick, Sub()
                               For Each F In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList
                                   If Atender IsNot Nothing AndAlso Atender(F) Then Continue For
                                   Dim Campo = F.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                   Textos.Add(If(Campo Is Nothing, F.Text, CStr(Campo.GetValue(F))))
                                   F.Close()
                               Next
                           End Sub
        T.Start()
        Try
            Accion()
        Finally
            T.Dispose()
        End Try
        Return Textos
    End Function

End Module
