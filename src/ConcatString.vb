' Report aggregate that joins every non-blank string of a group, duplicates included, with a
' separator, optionally filtered by a second Boolean argument; Merge appends another instance's
' result as one piece.
Imports Telerik.Reporting.Expressions

<AggregateFunction("Concatenar", Description:="Concatena los strings con un separador.")> _
Public Class ConcatString
    Implements IAggregateFunction

#Region " IAggregateFunction Members "

    Public Cadena As String
    ''' <summary>
    ''' Shared across instances; setSeparador and resetSeparador change it for all later appends.
    ''' </summary>
    Private Shared Separador As String = " | "


    Public Sub Init() Implements IAggregateFunction.Init
        Cadena = ""
    End Sub

    Public Sub Accumulate(ByVal Values() As Object) Implements IAggregateFunction.Accumulate
        ' Convert.ToString turns Nothing into an empty string, which the blank test then skips;
        ' kept values are stored trimmed.
        Dim Valor As String = Convert.ToString(Values(0))
        Dim Condicion As Boolean = True
        If Values.Count > 1 Then
            Condicion = Convert.ToBoolean(Values(1))
        End If

        If Condicion AndAlso Valor.Trim.Length > 0 Then
            ' The separator only goes between items: values "a" then "b" give "a | b".
            If Cadena.Trim.Length > 0 Then
                Cadena = Cadena & Separador
            End If
            Cadena = Cadena & Valor.Trim()
        End If
    End Sub
    Public Shared Sub setSeparador(ByVal strSeparador As String)
        Separador = strSeparador
    End Sub
    Public Shared Sub resetSeparador()
        Separador = " | "

    End Sub
    Public Sub Merge(ByVal Aggregate As IAggregateFunction) Implements IAggregateFunction.Merge
        If Aggregate.GetValue().ToString.Trim.Length > 0 Then
            If Cadena.Trim.Length > 0 Then
                Cadena = Cadena & Separador
            End If
            Cadena = Cadena & Convert.ToString(Aggregate.GetValue()).ToString.Trim

        End If
    End Sub

    Public Function GetValue() As Object Implements IAggregateFunction.GetValue
        Return Cadena
    End Function
#End Region

End Class
