' Builds per-branch income statement totals from journal entries and answers ratio queries against
' them. Inicializar resets the shared lists and splits merchandise and service entries into sales
' (entries whose cuenta_id is in the given sales account list) and costs (the rest). It keeps
' their union as the profit set and joins expenses and taxes as concepts, then CalcularTotales
' groups each set by sucursal_id. The total and Calculo functions only read these Shared totals,
' so Inicializar must run first, and one loaded data set serves every caller. Text comparison
' makes the "VENTA" check case-insensitive.
Option Compare Text
Imports modEntities
Friend Class CalculosAuxEstadoResultados
    ''' <summary>
    ''' Source entry sets filled by Inicializar; lstUtilidades holds sales and costs together.
    ''' </summary>
    Private Shared lstVentas As New List(Of libro_diario)
    Private Shared lstCostos As New List(Of libro_diario)
    Private Shared lstConceptos As New List(Of libro_diario)
    Private Shared lstUtilidades As New List(Of libro_diario)
    ''' <summary>
    ''' Per-branch totals from CalcularTotales: one row per sucursal_id, with the net haber minus
    ''' debe stored in haber.
    ''' </summary>
    Private Shared lstTotalVentas As New List(Of libro_diario)
    Private Shared lstTotalCostos As New List(Of libro_diario)
    Private Shared lstTotalUtilidades As New List(Of libro_diario)
    Private Shared lstTotalConceptos As New List(Of libro_diario)
    Public Shared Sub Inicializar(lstMercaderias As List(Of libro_diario), lstServicios As List(Of libro_diario),
    lstCtaVtaId As List(Of Integer),
   lstEgresos As List(Of libro_diario), lstImpuestos As List(Of libro_diario))
        ' Clearing first matters because CalcularTotales appends to the total lists instead of
        ' replacing them.
        Limpiar()
        ' Union drops duplicates according to the entry type's equality, and the filter keeps only
        ' entries posted to a sales account.
        lstVentas = lstMercaderias.Union(lstServicios).ToList() _
             .FindAll(Function(x) lstCtaVtaId.Contains(x.cuenta_id)).ToList()
        lstUtilidades = lstMercaderias.Union(lstServicios).ToList()
        ' Costs are the merchandise or service entries not classed as sales, so sales plus costs
        ' make up lstUtilidades.
        lstCostos = lstUtilidades.Except(lstVentas).ToList()
        lstConceptos = lstEgresos.Union(lstImpuestos).ToList()
        CalcularTotales()
    End Sub
    ''' <summary>
    ''' Nothing for an Integer is 0, so a sucursal_id of 0 sums all branches, and an unknown branch
    ''' returns Nothing, which is 0 as a Decimal. Example: branch 1 at 600 and branch 2 at 400 give
    ''' 600 for 1 and 1000 for 0.
    ''' </summary>
    Public Shared Function totalVentas(sucursal_id As Integer) As Decimal
        If sucursal_id <> Nothing Then
            Dim lst = lstTotalVentas.Find(Function(x) x.sucursal_id = sucursal_id)
            If lst IsNot Nothing Then
                Return lst.haber - lst.debe
            Else
                Return Nothing
            End If
        Else
            Return lstTotalVentas.Sum(Function(x) x.haber - x.debe)
        End If
    End Function
    ''' <summary>
    ''' Same lookup as totalVentas, over the cost totals.
    ''' </summary>
    Public Shared Function totalCostos(sucursal_id As Integer) As Decimal
        If sucursal_id <> Nothing Then
            Dim lst = lstTotalCostos.Find(Function(x) x.sucursal_id = sucursal_id)
            If lst IsNot Nothing Then
                Return lst.haber - lst.debe
            Else
                Return Nothing
            End If
        Else
            Return lstTotalCostos.Sum(Function(x) x.haber - x.debe)
        End If
    End Function
    ''' <summary>
    ''' Same lookup, over the combined sales and cost totals.
    ''' </summary>
    Public Shared Function totalUtilidad(sucursal_id As Integer) As Decimal
        If sucursal_id <> Nothing Then
            Dim lst = lstTotalUtilidades.Find(Function(x) x.sucursal_id = sucursal_id)
            If lst IsNot Nothing Then
                Return lst.haber - lst.debe
            Else
                Return Nothing
            End If
        Else
            Return lstTotalUtilidades.Sum(Function(x) x.haber - x.debe)
        End If
    End Function
    ''' <summary>
    ''' Same lookup, over the expense and tax totals.
    ''' </summary>
    Public Shared Function totalConceptos(sucursal_id As Integer) As Decimal
        If sucursal_id <> Nothing Then
            Dim lst = lstTotalConceptos.Find(Function(x) x.sucursal_id = sucursal_id)
            If lst IsNot Nothing Then
                Return lst.haber - lst.debe
            Else
                Return Nothing
            End If
        Else
            Return lstTotalConceptos.Sum(Function(x) x.haber - x.debe)
        End If
    End Function
    ''' <summary>
    ''' Any tipoGasto other than VENTA is measured against all-branch costs. Example: 250 against
    ''' sales of 1000 gives 0.25; a zero total returns 0 instead of dividing.
    ''' </summary>
    Public Shared Function CalculoRelSucTotal(tipoGasto As String, sumHaberDebe As Decimal?) As Decimal
        ' A missing amount counts as 0, so the ratio becomes 0.
        If sumHaberDebe Is Nothing Then sumHaberDebe = 0
        If tipoGasto = "VENTA" Then
            Dim total = totalVentas(0)
            Return If(total <> 0, sumHaberDebe / total, 0)
        Else
            Dim total = totalCostos(0)
            Return If(total <> 0, sumHaberDebe / total, 0)
        End If
    End Function
    ''' <summary>
    ''' Ratio of an amount to all-branch sales, or 0 when sales net to zero.
    ''' </summary>
    Public Shared Function CalculoRelConcVtas(sumHaberDebe As Decimal?) As Decimal
        If sumHaberDebe Is Nothing Then sumHaberDebe = 0
        Dim total = totalVentas(0)
        Return If(total <> 0, sumHaberDebe / total, 0)
    End Function
    ''' <summary>
    ''' Ratio against the all-branch sales-plus-costs total, with the same zero guard.
    ''' </summary>
    Public Shared Function CalculoRelConcUtil(sumHaberDebe As Decimal?) As Decimal
        If sumHaberDebe Is Nothing Then sumHaberDebe = 0
        Dim total = totalUtilidad(0)
        Return If(total <> 0, sumHaberDebe / total, 0)
    End Function
    ''' <summary>
    ''' Ratio against all-branch expenses and taxes, with the same zero guard.
    ''' </summary>
    Public Shared Function CalculoRelConcGtos(sumHaberDebe As Decimal?) As Decimal
        If sumHaberDebe Is Nothing Then sumHaberDebe = 0
        Dim total = totalConceptos(0)
        Return If(total <> 0, sumHaberDebe / total, 0)
    End Function
    ''' <summary>
    ''' Only haber is set on each total row, so the readers take haber minus debe of that row.
    ''' </summary>
    Private Shared Sub CalcularTotales()
        Dim groups = lstVentas.GroupBy(Function(d) d.sucursal_id, Function(sucursal_id, a) New With {
            .sucursal_id = sucursal_id,
            .Group = a
        }).ToList()
        For Each group In groups
            Dim aux As New libro_diario
            aux.sucursal_id = group.sucursal_id
            aux.haber = group.Group.Sum(Function(x) x.haber - x.debe)
            lstTotalVentas.Add(aux)
        Next
        ' The groups variable is reused, since each query yields the same anonymous shape.
        groups = lstCostos.GroupBy(Function(d) d.sucursal_id, Function(sucursal_id, a) New With {
        .sucursal_id = sucursal_id,
        .Group = a
    }).ToList()
        For Each group In groups
            Dim aux As New libro_diario
            aux.sucursal_id = group.sucursal_id
            aux.haber = group.Group.Sum(Function(x) x.haber - x.debe)
            lstTotalCostos.Add(aux)
        Next
        groups = lstUtilidades.GroupBy(Function(d) d.sucursal_id, Function(sucursal_id, a) New With {
            .sucursal_id = sucursal_id,
            .Group = a
        }).ToList()
        For Each group In groups
            Dim aux As New libro_diario
            aux.sucursal_id = group.sucursal_id
            aux.haber = group.Group.Sum(Function(x) x.haber - x.debe)
            lstTotalUtilidades.Add(aux)
        Next
        groups = lstConceptos.GroupBy(Function(d) d.sucursal_id, Function(sucursal_id, a) New With {
            .sucursal_id = sucursal_id,
            .Group = a
        }).ToList()
        For Each group In groups
            Dim aux As New libro_diario
            aux.sucursal_id = group.sucursal_id
            aux.haber = group.Group.Sum(Function(x) x.haber - x.debe)
            lstTotalConceptos.Add(aux)
        Next
    End Sub

    ''' <summary>
    ''' Replaces the shared lists with new empty ones, which drops previously loaded data.
    ''' </summary>
    Public Shared Sub Limpiar()
        lstVentas = New List(Of libro_diario)
        lstUtilidades = New List(Of libro_diario)
        lstConceptos = New List(Of libro_diario)
        lstTotalVentas = New List(Of libro_diario)
        lstTotalCostos = New List(Of libro_diario)
        lstTotalUtilidades = New List(Of libro_diario)
        lstTotalConceptos = New List(Of libro_diario)
    End Sub
End Class
