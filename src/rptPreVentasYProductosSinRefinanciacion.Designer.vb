Imports modEntities

Partial Class rptPreVentasYProductosSinRefinanciacion
    Inherits Telerik.Reporting.Report

    'ESTO NO SE DEBE BORRAR

    Private Sub CargarParametros(visualizarImportes As Boolean)
        With Me.ReportParameters("movil").AvailableValues
            .DisplayMember = "usuario"
            .ValueMember = "usuario_id"
            .DataSource = (From f In lstPrefac
                           Group By f.usuario_id Into con = Group
                           Select usuario = con.First.Usuario.usuario,
                                  usuario_id = con.First.usuario_id).OrderBy(Function(a) a.usuario).ToList
        End With

        Me.ReportParameters("movil").Value = (From f In lstPrefac Group By f.usuario_id Into con = Group Select usuario_id = con.First.usuario_id).ToList

        With Me.ReportParameters("parFormaPago").AvailableValues
            .DisplayMember = "nombre"
            .ValueMember = "id"
            .DataSource = (From p In lstPrePagos
                           Group By p.forma_pago_id Into con = Group
                           Select nombre = con.First.v_FormaPagoNombre,
                                  id = con.First.forma_pago_id).OrderBy(Function(a) a.nombre).ToList
        End With
        Me.ReportParameters("parFormaPago").Value = (From p In lstPrePagos Group By p.forma_pago_id Into con = Group Select id = con.First.forma_pago_id).ToList

        Dim lstOrden As New List(Of Opcion)

        lstOrden.Add(New Opcion(True, "Si"))
        lstOrden.Add(New Opcion(False, "No"))

        With Me.ReportParameters("visualizaImportes").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstOrden
        End With
        Me.ReportParameters("visualizaImportes").Value = visualizarImportes

    End Sub
    Private Class Opcion
        Public Property id As Boolean
        Public Property valor As String

        Public Sub New(_id As Object, _valor As Object)
            id = _id
            valor = _valor
        End Sub
    End Class

    Private Class Orden
        Public Property id As String
        Public Property valor As String

        Public Sub New(_id As Object, _valor As Object)
            id = _id
            valor = _valor
        End Sub
    End Class

    Private Function NombreDeposito(depositoId As Integer) As String
        Dim deposito As deposito = ClsEnumerados.Instancia.lst_Deposito.Find(Function(x) x.id = depositoId)
        If deposito Is Nothing Then
            Return ""
        Else
            Return deposito.nombre
        End If
    End Function
    Public Shared Function esDelMovil(lstDepositoEntidad, lstDepositosIds) As Boolean
        Dim lst As New List(Of deposito_entidad)
        lst = lstDepositoEntidad
        Dim idsDepoMovil As New List(Of Integer)
        For Each x In lstDepositosIds
            idsDepoMovil.Add(x)
        Next

        Return lst.Exists(Function(a) idsDepoMovil.Contains(a.deposito_id))
    End Function
End Class
