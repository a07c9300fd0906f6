Imports modEntities

''' <summary>Gastos (resumen por cuenta): the layout of RptGastosCopia, the expenses added up by account with each one's share of the total.</summary>
Public Class rptResumenGastosCopia
    Inherits RptGastosCopia

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New(ClsVarSess)
    End Sub

End Class
