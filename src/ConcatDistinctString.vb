' Report aggregate that joins the distinct non-blank strings of a group with a separator,
' optionally filtered by a second Boolean argument. Init clears Cadena, Accumulate appends each
' new value, Merge folds another instance's result in, and GetValue returns the text.
Imports Telerik.Reporting.Expressions

<AggregateFunction("ConcatenarDistinto", Description:="Concatena los strings diferentes con un separador.")> _
Public Class ConcatDistinctString
    Implements IAggregateFunction

#Region " IAggregateFunction Members "

    Public Cadena As String
    ''' <summary>
    ''' Shared by every instance, so setSeparador changes all later appends until resetSeparador
    ''' restores " | ".
    ''' </summary>
    Private Shared Separador As String = " | "


    Public Sub Init() Implements IAggregateFunction.Init
        Cadena = ""
    End Sub

    Public Sub Accumulate(ByVal Values() As Object) Implements IAggregateFunction.Accumulate
        Dim Valor As String = Convert.ToString(Values(0)).Trim
        Dim Condicion As Boolean = True
        If Values.Count > 1 Then
            Condicion = Convert.ToBoolean(Values(1))
        End If

        ' The duplicate test is a case-insensitive substring search on the whole result, so "ana"
        ' is skipped once "Mariana" is present.
        If Condicion AndAlso Valor.Length > 0 And Not Cadena.ToUpper.Contains(Valor.ToUpper) Then
            If Cadena.Trim.Length > 0 Then
                Cadena = Cadena & Separador
            End If
            Cadena = Cadena & Valor
        End If
    End Sub

    Public Shared Sub setSeparador(ByVal strSeparador As String)
        Separador = strSeparador
    End Sub
    Public Shared Sub resetSeparador()
        Separador = " | "

    End Sub

    ''' <summary>
    ''' The other instance's result is compared and appended as one string, not split back into
    ''' separate values.
    ''' </summary>
    Public Sub Merge(ByVal Aggregate As IAggregateFunction) Implements IAggregateFunction.Merge
        Dim Valor As String = Aggregate.GetValue().ToString.Trim
        If Valor.Length > 0 And Not Cadena.ToUpper.Contains(Valor.ToUpper) Then
            If Cadena.Trim.Length > 0 Then
                Cadena = Cadena & Separador
            End If
            Cadena = Cadena & Valor
        End If
    End Sub


    Public Function GetValue() As Object Implements IAggregateFunction.GetValue
        Return Cadena
    End Function
#End Region

End Class
