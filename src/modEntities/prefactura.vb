Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A pre-invoice, the presale that an invoice is made from later (table prefactura). anulado holds the
    ''' process that voided it (0: in force); comunicacion_linea_id links it to the call of its task.
    ''' </summary>
    Public Class prefactura
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_prefactura As String = ""
        Public Property tipo_factura As String = ""
        Public Property entidad_id As Integer
        Public Property usuario_id As Integer
        Public Property sucursal_id As Integer
        Public Property pto_vta_id As Integer
        Public Property cliente_sucursal_id As Integer
        Public Property lista_precio_id As Integer
        Public Property comunicacion_linea_id As Integer
        ''' <summary>
        ''' FillListByParameters keeps only rows with 0 here unless anulados is True.
        ''' </summary>
        Public Property anulado As Integer
        Public Property conciliado As Boolean
        ''' <summary>
        ''' Stored in the column `real`, which FillListByParameters quotes with backticks because
        ''' REAL is a MySQL keyword.
        ''' </summary>
        Public Property real As Boolean
        Public Property fecha As Date

        ''' <summary>
        ''' Lines cache handed to Hijos with the child table and its foreign key; CargarRelaciones
        ''' in prefactura_linea fills it through the setter when it links lines and pre-invoices in
        ''' bulk.
        ''' </summary>
        Private _lst_PrefacturaLinea As List(Of prefactura_linea)
        Public Property lst_PrefacturaLinea As List(Of prefactura_linea)
            Get
                Return Hijos(_lst_PrefacturaLinea, "prefactura_linea", "prefactura_id", id)
            End Get
            Set(value As List(Of prefactura_linea))
                _lst_PrefacturaLinea = value
            End Set
        End Property

        Private _lst_PrefacturaPago As List(Of prefactura_pago)
        Public ReadOnly Property lst_PrefacturaPago As List(Of prefactura_pago)
            Get
                Return Hijos(_lst_PrefacturaPago, "prefactura_pago", "prefactura_id", id)
            End Get
        End Property

        Private _Entidad As entidad
        Public ReadOnly Property Entidad As entidad
            Get
                Return Referencia(_Entidad, "entidad", entidad_id)
            End Get
        End Property

        Private _Cliente As cliente
        ''' <summary>Its client: the row of cliente of entidad_id, with its entidad's columns.</summary>
        Public ReadOnly Property Cliente As cliente
            Get
                ' With entidad_id 0 no query is made and Cliente returns Nothing; otherwise the
                ' client found by cliente.GetByEntidadId is kept for later reads.
                If _Cliente Is Nothing AndAlso entidad_id > 0 Then _Cliente = cliente.GetByEntidadId(entidad_id)
                Return _Cliente
            End Get
        End Property

        Private _Sucursal As sucursal
        Public ReadOnly Property Sucursal As sucursal
            Get
                Return Referencia(_Sucursal, "sucursal", sucursal_id)
            End Get
        End Property

        Private _Usuario As usuario
        Public ReadOnly Property Usuario As usuario
            Get
                Return Referencia(_Usuario, "usuario", usuario_id)
            End Get
        End Property

        Private _Pto_vta As pto_vta
        Public ReadOnly Property Pto_vta As pto_vta
            Get
                Return Referencia(_Pto_vta, "pto_vta", pto_vta_id)
            End Get
        End Property

        Private _nplstGarantesContratoCtaCte As List(Of entidad)
        ''' <summary>The guarantors of its client: the entities related to it as GARANTE.</summary>
        Public Property nplstGarantesContratoCtaCte As List(Of entidad)
            Get
                ' The first read asks factura.Garantes for the client's guarantors and keeps the
                ' list; the setter can supply it in advance.
                If _nplstGarantesContratoCtaCte Is Nothing Then _nplstGarantesContratoCtaCte = factura.Garantes(entidad_id)
                Return _nplstGarantesContratoCtaCte
            End Get
            Set(value As List(Of entidad))
                _nplstGarantesContratoCtaCte = value
            End Set
        End Property

        ''' <summary>The lines' subtotals.</summary>
        Public ReadOnly Property v_Total As Decimal
            Get
                ' Adds up each line's subtotal, already rounded to 2 decimals, so the total is a
                ' sum of rounded amounts; reading it loads the lines if they are not loaded yet.
                Return lst_PrefacturaLinea.Sum(Function(x) x.v_Subtotal)
            End Get
        End Property

        Public ReadOnly Property v_PrefijoNro As String
            Get
                ' Kind and number with one space between: tipo_factura "B" and nro_prefactura "12"
                ' give "B 12".
                Return tipo_factura & " " & nro_prefactura
            End Get
        End Property

        ''' <summary>The name of the user who made it.</summary>
        Public ReadOnly Property v_Usuario As String
            Get
                ' Queries the user's name on every read, with no cache; a missing row gives "".
                Return If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT usuario FROM usuario WHERE id = @p0", usuario_id), "").ToString()
            End Get
        End Property

        ''' <summary>The state of the last task of its call; "" when none.</summary>
        Public ReadOnly Property v_TareaEstado As String
            Get
                ' Without a call there is no task to look up, so the query is skipped.
                If comunicacion_linea_id = 0 Then Return ""
                ' The task with the highest id for the call counts as the last one.
                Return If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT estado FROM tarea WHERE comunicacion_linea_id = @p0 ORDER BY id DESC LIMIT 1", comunicacion_linea_id), "").ToString()
            End Get
        End Property

        ''' <summary>Its payments in short: the payment method of each, comma-separated.</summary>
        Public ReadOnly Property v_MostrarUnPagoReducido As String
            Get
                ' Distinct keeps each method name once, in first-seen order: payments by methods
                ' A, B and A give "A, B".
                Return String.Join(", ", lst_PrefacturaPago.Select(Function(p) p.v_FormaPagoNombre).Distinct())
            End Get
        End Property

        Public Shared Function FillListByParameters(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date, Optional ByVal sucursal_id As Integer = 0) As List(Of prefactura)
            ' Only the date range and the optional branch filter apply here. The empty kind,
            ' anulados False (in force only), Nothing for conciliado and real, and 0 for the other
            ' ids all mean no filter.
            Return FillListByParameters(desde, hasta, "", False, 0, sucursal_id, 0, Nothing, Nothing, 0, 0, 0, Conn)
        End Function

        ''' <summary>
        ''' The pre-invoices of the dates (both days whole), of the kind, entity, branch, user, point of sale,
        ''' client branch and price list (""/0: any), in force unless anulados, with conciliado and real
        ''' when given.
        ''' </summary>
        Public Shared Function FillListByParameters(ByVal desde As Date, ByVal hasta As Date, ByVal tipo_factura As String, ByVal anulados As Boolean, ByVal entidad_id As Integer, ByVal sucursal_id As Integer, ByVal usuario_id As Integer,
                                                    ByVal conciliado As Boolean?, ByVal real As Boolean?, ByVal pto_vta_id As Integer, ByVal cliente_sucursal_id As Integer, ByVal lista_precio_id As Integer, ByVal Conn As MySqlConnection) As List(Of prefactura)
            Dim F As New Filtro
            ' Whole days: the times of desde and hasta are dropped, and the upper bound is the
            ' start of the day after hasta. A row at 23:59 on hasta is included and one at 00:00
            ' the next day is not; with hasta before desde nothing matches.
            F.Donde("fecha >= " & F.P(desde.Date) & " AND fecha < " & F.P(hasta.Date.AddDays(1)))
            If tipo_factura <> "" Then F.Donde("tipo_factura = " & F.P(tipo_factura))
            If Not anulados Then F.Donde("anulado = 0")
            If entidad_id > 0 Then F.Donde("entidad_id = " & F.P(entidad_id))
            If sucursal_id > 0 Then F.Donde("sucursal_id = " & F.P(sucursal_id))
            If usuario_id > 0 Then F.Donde("usuario_id = " & F.P(usuario_id))
            ' Nullable flags: Nothing applies no condition, while False keeps only rows with the
            ' flag off.
            If conciliado.HasValue Then F.Donde("conciliado = " & F.P(conciliado.Value))
            If real.HasValue Then F.Donde("`real` = " & F.P(real.Value))
            If pto_vta_id > 0 Then F.Donde("pto_vta_id = " & F.P(pto_vta_id))
            If cliente_sucursal_id > 0 Then F.Donde("cliente_sucursal_id = " & F.P(cliente_sucursal_id))
            If lista_precio_id > 0 Then F.Donde("lista_precio_id = " & F.P(lista_precio_id))
            ' Ordered by date, and by id among rows with the same date.
            Return F.Consultar(Of prefactura)("SELECT * FROM prefactura", "ORDER BY fecha, id", Conn)
        End Function

        Public Shared Function FillListByComunicacionLineaIds(ByVal ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of prefactura)
            ' Returns the pre-invoices linked to any of the given communication lines, in id
            ' order.
            Return Consultar(Of prefactura)(Conn, "SELECT * FROM prefactura WHERE comunicacion_linea_id IN (@p0) ORDER BY id", ids)
        End Function

    End Class

End Namespace
