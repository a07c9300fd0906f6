Imports modFunciones.Cybele.Thinfinity

Public Class StandInTests

    ' Printing and export take the viewer's own path because no VirtualUI session is active here.
    <Fact>
    Public Sub VirtualUIIsNotActive()
        Assert.False(New VirtualUI().Active)
    End Sub

End Class
