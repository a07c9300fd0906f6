Imports modEntities

''' <summary>Logs de Procesos: the operations recorded in the log in the period, with their user and category.</summary>
Public Class rptLog
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Logs de Procesos")
        ' Replaces the shared session instance. CargarDatos reads its connection from it, so the
        ' shared instance must be set before data is loaded.
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        Dim Conn = ClsVariablesSesion.Instancia.getConn
        txtFechas.Value = Periodo(desde, hasta)
        ' Each log row looks up its user separately. When the lookup returns Nothing, an empty
        ' usuario stands in, so the row still shows instead of failing.
        tblDatos.DataSource = log.FillListByFilter(Conn, "FECHAHORA", desde, hasta, "", 0, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing).
            Select(Function(l) New With {.Fecha = l.fechahora, .Usuario = If(PorId(Of usuario)(Conn, "usuario", l.usuario_id), New usuario).usuario, .Categoria = l.Log_categoria.descripcion,
                                         .Log = l.log, .Tabla = l.tabla, .Registro = l.registro_id}).ToList
    End Sub

End Class
