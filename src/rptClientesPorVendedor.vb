Imports modEntities

''' <summary>Clientes por Vendedor: the clients assigned to a salesperson in the session's branch.</summary>
Public Class rptClientesPorVendedor
    Inherits RptListado

    Public Sub New(ByVal ClsVarSes As ClsVariablesSesion)
        MyBase.New("Clientes por Vendedor")
        ClsVariablesSesion.Instancia = ClsVarSes
    End Sub

    ''' <summary>With no salesperson, every client assigned in the branch.</summary>
    Public Sub CargarDatos(ByVal Vendedor As usuario)
        txtFechas.Value = If(Vendedor Is Nothing, "Todos los vendedores", "Vendedor: " & Vendedor.ApeyNom)
        Dim Lista = ClsRptCliente.FillClientesConVendedor(ClsVariablesSesion.Instancia.getConn, ClsVariablesSesion.Instancia.Sucursal.id, If(Vendedor Is Nothing, 0, Vendedor.entidad_id))
        tblDatos.DataSource = (From c In Lista Select Cliente = c.ApeyNom, Documento = c.cuitOdni, Domicilio = c.domicilio, Localidad = c.vLocalidad).ToList
    End Sub

End Class
