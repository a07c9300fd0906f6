Imports modEntities

''' <summary>Control de Préstamos Emitidos: each loan (not a quote) of the period, its amounts and whether it is paid or annulled.</summary>
Public Class rptControlAyudaEconomica
    Inherits RptListado

    ''' <summary>
    ''' Sets the shared session instance before any loading, since CargarDatos takes its connection
    ''' from it.
    ''' </summary>
    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Control de Préstamos Emitidos")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        Dim Conn = ClsVariablesSesion.Instancia.getConn
        txtFechas.Value = Periodo(desde, hasta)
        Dim Ayudas = ayuda_economica.FillListByFilter(Conn, desde, hasta, Date.MinValue, Date.MinValue, 0, False, Nothing)
        ' Entities for all loans are fetched in one call, with each id requested once.
        Dim Entidades = entidad.FillListByEntidadIds(Ayudas.Select(Function(a) a.entidad_id).Distinct.ToList, Conn)
        ' The group join keeps loans whose entity is not among those fetched and gives them an
        ' empty entidad for the client column. Anulado is SI only when an annulling process id is
        ' set, so a proceso_anula_id of 0 shows NO.
        tblDatos.DataSource = (From a In Ayudas
                               Group Join e In Entidades On a.entidad_id Equals e.id Into g = Group
                               From e In g.DefaultIfEmpty(New entidad)
                               Select New With {.Fecha = a.fecha, .Numero = a.v_PrefijoNro, .Cliente = e.ApeyNom, .Usuario = a.Usuario.usuario, .Neto = a.neto, .Cuotas = a.cuotas,
                                                .Total = a.v_TotalConInteres, .Pagado = If(a.vPagado, "SI", "NO"), .Anulado = If(a.proceso_anula_id > 0, "SI", "NO")}).ToList
    End Sub

End Class
