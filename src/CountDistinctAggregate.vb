' Report aggregate that counts the distinct first-argument values held in a list; Merge replays
' the other instance's values through Accumulate, so values seen by both count once.
Imports Telerik.Reporting.Expressions

<AggregateFunction("CountDistinct", Description:="Defines an aggregate function to count distinct values.")> _
Public Class CountDistinctAggregate
    Implements IAggregateFunction

#Region " IAggregateFunction Members "

    Dim distinctValues As List(Of Object)

    Public Sub Init() Implements IAggregateFunction.Init
        distinctValues = New List(Of Object)()
    End Sub

    Public Sub Accumulate(ByVal values() As Object) Implements IAggregateFunction.Accumulate
        ' Contains uses Equals, so boxed numbers match by value and Nothing counts as one value;
        ' each test scans the whole list.
        If Not distinctValues.Contains(values(0)) Then
            distinctValues.Add(values(0))
        End If
    End Sub

    Public Sub Merge(ByVal aggregate As IAggregateFunction) Implements IAggregateFunction.Merge
        ' Throws InvalidCastException unless the other aggregate is a CountDistinctAggregate.
        Dim distinct = CType(aggregate, CountDistinctAggregate).distinctValues

        For Each val As Object In distinct
            Me.Accumulate(New Object() {val})
        Next
    End Sub

    Public Function GetValue() As Object Implements IAggregateFunction.GetValue
        ' Return the count of all distinct values
        Return distinctValues.Count
    End Function

#End Region
End Class
