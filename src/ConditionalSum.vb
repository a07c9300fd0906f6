Imports Telerik.Reporting.Expressions

''' <summary>
''' Sums the first argument over a report group, counting a row only when the optional second
''' argument converts to True; Init resets the running total, Accumulate and Merge add to it, and
''' GetValue returns it.
''' </summary>
<AggregateFunction("Acumular", Description:="Acumula el parametro double.")> _
Public Class ConditionalSum
    Implements IAggregateFunction

#Region " IAggregateFunction Members "

    Public Sum As Double


    Public Sub Init() Implements IAggregateFunction.Init
        Sum = 0
    End Sub

    Public Sub Accumulate(ByVal Values() As Object) Implements IAggregateFunction.Accumulate
        Dim Valor As Double = Convert.ToDouble(Values(0))
        ' With no second argument every row counts, so (5) adds 5 while (5, False) adds nothing.
        Dim Condicion As Boolean = True
        If Values.Count > 1 Then
            Condicion = Convert.ToBoolean(Values(1))
        End If

        If Condicion Then
            Sum = Sum + Valor
        End If


    End Sub

    ''' <summary>
    ''' The other partial sum already applied its conditions, so it is added as it is.
    ''' </summary>
    Public Sub Merge(ByVal Aggregate As IAggregateFunction) Implements IAggregateFunction.Merge
        Sum = Sum + Convert.ToDouble(Aggregate.GetValue())
    End Sub

    Public Function GetValue() As Object Implements IAggregateFunction.GetValue
        Return Sum
    End Function
#End Region

End Class
