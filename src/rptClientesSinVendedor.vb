Imports modEntities

''' <summary>Clientes sin Vendedor Asignado: the active clients of the session's branch with no salesperson set.</summary>
Public Class rptClientesSinVendedor
    Inherits RptListado

    Public Sub New(ByVal ClsVarSes As ClsVariablesSesion)
        MyBase.New("Clientes sin Vendedor Asignado")
        ClsVariablesSesion.Instancia = ClsVarSes
    End Sub

    Public Sub CargarDatos()
        txtFechas.Value = "Sucursal: " & ClsVariablesSesion.Instancia.Sucursal.nombre
        Dim Lista = ClsRptCliente.FillClientesSinVendedorAsignado(ClsVariablesSesion.Instancia.Sucursal.id, ClsVariablesSesion.Instancia.getConn)
        tblDatos.DataSource = (From c In Lista Select Cliente = c.ApeyNom, Documento = c.cuitOdni, Domicilio = c.domicilio, Localidad = c.vLocalidad).ToList
    End Sub

End Class
