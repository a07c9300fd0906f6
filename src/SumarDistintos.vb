' Report aggregate that sums the first argument, counting each id given in the optional second
' argument only once, so a value repeated across rows of one id is not added twice.
Imports Telerik.Reporting.Expressions

<AggregateFunction("SumarDistintos", Description:="Acumula el parametro double, para objetos (ids) diferentes.")> _
Public Class SumarDistintos
    Implements IAggregateFunction

#Region " IAggregateFunction Members "

    Public Sum As Double
    Private distinctValues As List(Of Object)  '-- arreglo que guarda los valores distintos
    Public Sub Init() Implements IAggregateFunction.Init
        Sum = 0
        distinctValues = New List(Of Object)()
    End Sub

    Public Sub Accumulate(ByVal Values() As Object) Implements IAggregateFunction.Accumulate

        Dim Valor As Double = Convert.ToDouble(Values(0))
        Dim Id As Object = Nothing
        If Values.Count > 1 Then
            Id = Values(1)
        End If

        ' A call without an id is always added; with an id, only its first value counts: (10,"A"),
        ' (5,"A"), (7) give 17.
        If IsNothing(Id) OrElse Not distinctValues.Contains(Id) Then
            Sum = Sum + Valor
            If Not IsNothing(Id) Then
                distinctValues.Add(Id)
            End If
        End If

    End Sub

    Public Sub Merge(ByVal Aggregate As IAggregateFunction) Implements IAggregateFunction.Merge
        Dim distinct = CType(Aggregate, SumarDistintos).distinctValues
        Dim PrimVal As Double = CType(Aggregate, SumarDistintos).Sum
        Dim Prim As Boolean = True
        ' todo esto para no hacer el Accumulate con Sum + Sum,
        For Each val As Object In distinct
            ' Adds the other instance's whole Sum once, tagged with its first id not yet held
            ' here; if every one of its ids is already held, or it has none, its Sum is not added.
            If Prim AndAlso Not distinctValues.Contains(val) Then
                Me.Accumulate(New Object() {PrimVal, val})
                Prim = False
            End If
            distinctValues.Add(val)
        Next
    End Sub

    Public Function GetValue() As Object Implements IAggregateFunction.GetValue
        Return Sum
    End Function
    Public Function GetAgrDistinctValues() As List(Of Object)


        ' Returns the live list rather than a copy, so changes made by a caller affect later
        ' duplicate tests.
        Return distinctValues

    End Function

#End Region

End Class
