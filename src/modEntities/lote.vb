Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A posnet batch of card coupons of a card, closed (estado C) or open (A) at a cash register.</summary>
    Public Class lote
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_lote As Integer
        Public Property tarjeta_id As Integer
        Public Property sucursal_id As Integer
        Public Property caja_id As Integer
        Public Property fecha As Date
        Public Property estado As String = ""
        Public Property importe As Decimal

        ''' <summary>
        ''' The batches dated desde..hasta (hasta unset: up to now) of a card, a branch, a batch number
        ''' and a cash register (each 0: all), of an estado ("T": all); soloConCupones keeps those with coupons.
        ''' </summary>
        Public Shared Function FillListByFilter(ByVal Conn As MySqlConnection, ByVal tarjeta_id As Integer, ByVal desde As Date, ByVal hasta As Date, ByVal sucursal_id As Integer,
                                                ByVal nro_lote As Integer, ByVal estado As String, ByVal caja_id As Integer, ByVal soloConCupones As Boolean) As List(Of lote)
            Dim F As New Filtro
            F.Donde("fecha>=" & F.P(desde))
            If hasta <> Date.MinValue Then F.Donde("fecha<=" & F.P(hasta))
            If tarjeta_id > 0 Then F.Donde("tarjeta_id=" & F.P(tarjeta_id))
            If sucursal_id > 0 Then F.Donde("sucursal_id=" & F.P(sucursal_id))
            If nro_lote > 0 Then F.Donde("nro_lote=" & F.P(nro_lote))
            If estado <> "T" Then F.Donde("estado=" & F.P(estado))
            If caja_id > 0 Then F.Donde("caja_id=" & F.P(caja_id))
            If soloConCupones Then F.Donde("id IN (SELECT lote FROM pago_tarjeta)")
            Return F.Consultar(Of lote)("SELECT * FROM lote", "ORDER BY fecha, id", Conn)
        End Function

    End Class

End Namespace
