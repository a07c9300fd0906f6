Imports modEntities

''' <summary>Control Diario de Stock: the counts of the deposits made on the day of Fecha up to its time, with the units the system held, those counted and those registered.</summary>
Public Class rptControlStockDiario
    Inherits RptListado

    Public Sub New()
        MyBase.New("Control Diario de Stock")
    End Sub

    Public Sub CargarDatos(ByVal fecha As Date)
        Dim Controles = control_deposito.FillListByFecha(ClsVariablesSesion.Instancia.getConn, fecha, fecha, 0, 0).FindAll(Function(c) c.fecha <= fecha)
        txtFechas.Value = "Hasta " & fecha.ToString("g")
        tblDatos.DataSource = Controles.Select(Function(c) New With {.Grupo = c.vGrupo, .Deposito = c.v_deposito_NombreDesc, .Hora = c.fecha.ToShortTimeString, .Usuario = c.vUsuario,
                                                                   .Sistema = c.sistema, .Fisico = c.fisico, .Registrado = c.registrado, .Diferencia = c.fisico - c.sistema, .Confirmado = c.vConfirmado}).ToList
    End Sub

End Class
