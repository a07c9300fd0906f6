Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A row of the table fiscal_lote: a fiscal printer's closed batch (Z) of vouchers.</summary>
    Public Class fiscal_lote
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_lote As Integer
        Public Property caja_id As Integer
        Public Property fecha_apertura As Date
        Public Property fecha_cierre As Date
        Public Property fiscal_id As Integer
        Public Property usuario_id As Integer

        Public ReadOnly Property v_Fecha_cierre As Date
            Get
                Return fecha_cierre
            End Get
        End Property

        ''' <summary>The number of the batch's fiscal printer (table fiscal).</summary>
        Public ReadOnly Property v_fiscal As Integer
            Get
                Return CInt(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT numero FROM fiscal WHERE id = @p0", fiscal_id), 0))
            End Get
        End Property

        Private _Usuario As usuario
        ''' <summary>The surname and name of the user of the batch.</summary>
        Public ReadOnly Property v_Usuario_AyN As String
            Get
                Return Referencia(_Usuario, "usuario", usuario_id).ApeyNom
            End Get
        End Property

        ''' <summary>The number of fiscal documents (invoices) of the batch.</summary>
        Public ReadOnly Property vDocumentosFiscales As Integer
            Get
                Return CInt(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT COUNT(*) FROM fiscal_lote_linea WHERE fiscal_lote_id = @p0", id))
            End Get
        End Property

        ''' <summary>The total of the batch's invoices.</summary>
        Public ReadOnly Property v_Total As Decimal
            Get
                Return Consultar(Of factura)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM factura WHERE id IN (SELECT factura_id FROM fiscal_lote_linea WHERE fiscal_lote_id = @p0)", id).Sum(Function(f) f.v_TotalFactura)
            End Get
        End Property

        ''' <summary>
        ''' The batches of a cash register (0: all) closed desde..hasta (hasta unset: up to now);
        ''' soloConComprobantes keeps those that hold vouchers.
        ''' </summary>
        Public Shared Function FillListByParameters(ByVal desde As Date, ByVal hasta As Date, ByVal caja_id As Integer, ByVal soloConComprobantes As Boolean) As List(Of fiscal_lote)
            Dim F As New Filtro
            F.Donde("fecha_cierre>=" & F.P(desde))
            If hasta <> Date.MinValue Then F.Donde("fecha_cierre<=" & F.P(hasta))
            If caja_id > 0 Then F.Donde("caja_id=" & F.P(caja_id))
            If soloConComprobantes Then F.Donde("id IN (SELECT fiscal_lote_id FROM fiscal_lote_linea)")
            Return F.Consultar(Of fiscal_lote)("SELECT * FROM fiscal_lote", "ORDER BY fecha_cierre, id", ClsVariablesSesion.Instancia.getConn)
        End Function

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of fiscal_lote)
            Return Consultar(Of fiscal_lote)(Conn, "SELECT * FROM fiscal_lote WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
