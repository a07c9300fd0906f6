Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A card settlement (nro_liquidacion of an establishment), dated fecha and paid on fechapago:
    ''' the coupons it pays (lines) less the withholdings and charges it deducts.
    ''' </summary>
    Public Class tarjeta_liquidacion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property tarjeta_id As Integer
        Public Property proceso_id As Integer
        Public Property nro_liquidacion As String = ""
        Public Property nro_establecimiento As String = ""
        Public Property fecha As Date
        Public Property fechapago As Date

        Private _Tarjeta As tarjeta
        Public ReadOnly Property Tarjeta As tarjeta
            Get
                ' The card is looked up from tarjeta_id through Referencia with its backing field;
                ' v_Tarjeta and v_cuentaNeto both read through this property.
                Return Referencia(_Tarjeta, "tarjeta", tarjeta_id)
            End Get
        End Property

        Private _lst_TarjetaLiquidacionLinea As List(Of tarjeta_liquidacion_linea)
        Public ReadOnly Property lst_TarjetaLiquidacionLinea As List(Of tarjeta_liquidacion_linea)
            Get
                ' The lines are the rows of tarjeta_liquidacion_linea whose tarjeta_liquidacion_id
                ' is this id; v_Total sums their importe and lstGastosCupones walks their coupons.
                Return Hijos(_lst_TarjetaLiquidacionLinea, "tarjeta_liquidacion_linea", "tarjeta_liquidacion_id", id)
            End Get
        End Property

        Private _lst_TarjetaLiquidacionGastos As List(Of tarjeta_liquidacion_gasto)
        ''' <summary>The withholdings of the settlement itself (not of one coupon).</summary>
        Public ReadOnly Property lst_TarjetaLiquidacionGastos As List(Of tarjeta_liquidacion_gasto)
            Get
                ' pago_tarjeta_id=0 keeps only the settlement's own withholdings; those tied to a
                ' coupon are reached through the coupons in lstGastosCupones instead. The list is
                ' queried on first read and kept while the field is not Nothing.
                If _lst_TarjetaLiquidacionGastos Is Nothing Then _lst_TarjetaLiquidacionGastos = Consultar(Of tarjeta_liquidacion_gasto)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM tarjeta_liquidacion_gasto WHERE tarjeta_liquidacion_id=@p0 AND pago_tarjeta_id=0 ORDER BY id", id)
                Return _lst_TarjetaLiquidacionGastos
            End Get
        End Property

        Private _lst_TarjetaLiquidacionGastosExtra As List(Of tarjeta_liquidacion_gasto_extra)
        Public ReadOnly Property lst_TarjetaLiquidacionGastosExtra As List(Of tarjeta_liquidacion_gasto_extra)
            Get
                ' The extra charges feed v_TotalGastos and v_TotalGastoExtra, apart from the
                ' withholdings.
                Return Hijos(_lst_TarjetaLiquidacionGastosExtra, "tarjeta_liquidacion_gasto_extra", "tarjeta_liquidacion_id", id)
            End Get
        End Property

        ''' <summary>The withholdings of the coupons paid.</summary>
        Private ReadOnly Property lstGastosCupones As List(Of tarjeta_liquidacion_gasto)
            Get
                ' Rebuilt on every read with nothing kept: each line's coupon is resolved and its
                ' withholdings flattened into one list, so v_TotalDesc and v_TotalPercepcion each
                ' walk all the coupons again.
                Return lst_TarjetaLiquidacionLinea.SelectMany(Function(x) x.Pago_tarjeta.lst_TarjetaCuponGastos).ToList
            End Get
        End Property

        Public ReadOnly Property v_Tarjeta As String
            Get
                Return Tarjeta.nombre
            End Get
        End Property

        ''' <summary>The account of the net: the card's account.</summary>
        Public ReadOnly Property v_cuentaNeto As cuenta
            Get
                Return Tarjeta.Cuenta
            End Get
        End Property

        ''' <summary>The sum of the coupons paid.</summary>
        Public ReadOnly Property v_Total As Decimal
            Get
                ' Sums the line amounts, not the coupons' own amounts; a settlement with no lines
                ' gives 0.
                Return lst_TarjetaLiquidacionLinea.Sum(Function(x) x.importe)
            End Get
        End Property

        ''' <summary>The withholdings, of the settlement and of its coupons.</summary>
        Public ReadOnly Property v_TotalDesc As Decimal
            Get
                ' Example: settlement withholdings of 30 and coupon withholdings of 20 give 50.
                Return lst_TarjetaLiquidacionGastos.Sum(Function(x) x.importe) + lstGastosCupones.Sum(Function(x) x.importe)
            End Get
        End Property

        Public ReadOnly Property v_TotalGastos As Decimal
            Get
                Return lst_TarjetaLiquidacionGastosExtra.Sum(Function(x) x.importe)
            End Get
        End Property

        ''' <summary>What the card pays: the coupons less withholdings and charges.</summary>
        Public ReadOnly Property v_TotalNeto As Decimal
            Get
                ' Example: coupons 1000, withholdings 50 and extra charges 10 give 1000 - 50 - 10
                ' = 940; with no lines but some deductions the result is negative.
                Return v_Total - v_TotalDesc - v_TotalGastos
            End Get
        End Property

        Public ReadOnly Property v_TotalPercepcion(ByVal tarjeta_percepcion_id As Integer) As Decimal
            Get
                ' Uses the same two sources as v_TotalDesc, filtered by one withholding kind, so
                ' summing it over every tarjeta_percepcion_id present gives v_TotalDesc. Example:
                ' a settlement row of 30 and a coupon row of 5, both of kind 4, give 35 for 4.
                Return lst_TarjetaLiquidacionGastos.Concat(lstGastosCupones).Where(Function(x) x.tarjeta_percepcion_id = tarjeta_percepcion_id).Sum(Function(x) x.importe)
            End Get
        End Property

        Public ReadOnly Property v_TotalGastoExtra(ByVal gasto_tipo_id As Integer) As Decimal
            Get
                ' Only rows whose gasto_tipo_id matches count; an id with no rows gives 0.
                Return lst_TarjetaLiquidacionGastosExtra.Where(Function(x) x.gasto_tipo_id = gasto_tipo_id).Sum(Function(x) x.importe)
            End Get
        End Property

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of tarjeta_liquidacion)
            ' Loads the settlements of several processes in one query, with the whole list bound
            ' to @p0, ordered by id.
            Return Consultar(Of tarjeta_liquidacion)(Conn, "SELECT * FROM tarjeta_liquidacion WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function

        ''' <summary>The settlements dated desde..hasta (whole days) of a card (0: all), of a settlement and establishment number ("": any).</summary>
        Public Shared Function FillListByFilter(ByVal Conn As MySqlConnection, ByVal desde As Date, ByVal hasta As Date, ByVal tarjeta_id As Integer, ByVal nro_liquidacion As String, ByVal nro_establecimiento As String) As List(Of tarjeta_liquidacion)
            ' The conditions are added one by one to F, and F.Consultar joins them to the base
            ' SELECT and the ORDER BY.
            Dim F As New Filtro
            F.Donde("fecha>=" & F.P(desde.Date))
            ' Both ends are cut to midnight and the upper bound is the day after hasta with a
            ' strict <, so every time of hasta's day matches: desde and hasta on the same day at
            ' 14:30 select from that midnight up to, but not including, the next one.
            F.Donde("fecha<" & F.P(hasta.Date.AddDays(1)))
            ' A tarjeta_id of 0 or less adds no condition, so every card matches.
            If tarjeta_id > 0 Then F.Donde("tarjeta_id=" & F.P(tarjeta_id))
            ' Nothing or "" skips the condition; otherwise the number must match exactly, as with
            ' nro_establecimiento below.
            If Not String.IsNullOrEmpty(nro_liquidacion) Then F.Donde("nro_liquidacion=" & F.P(nro_liquidacion))
            If Not String.IsNullOrEmpty(nro_establecimiento) Then F.Donde("nro_establecimiento=" & F.P(nro_establecimiento))
            Return F.Consultar(Of tarjeta_liquidacion)("SELECT * FROM tarjeta_liquidacion", "ORDER BY fecha, id", Conn)
        End Function

    End Class

End Namespace
