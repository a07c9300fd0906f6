Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A line of a receipt: the amount of it applied to an invoice.</summary>
    Public Class recibo_linea
        Inherits EntidadBase

        ''' <summary>The alias of recibo_linea in the queries that select CAMPOS.</summary>
        Protected Const prefijo As String = "r"
        Public Const CAMPOS As String = "r.id, r.recibo_id, r.factura_id, r.cuenta_id, r.importe"

        Public Property id As Integer
        Public Property recibo_id As Integer
        Public Property factura_id As Integer
        ''' <summary>The account a line with no invoice is applied to.</summary>
        Public Property cuenta_id As Integer
        Public Property importe As Decimal

        Private _Recibo As recibo
        Public Property Recibo As recibo
            Get
                If _Recibo Is Nothing Then _Recibo = If(PorId(Of recibo)(ClsVariablesSesion.Instancia.getConn, "recibo", recibo_id), New recibo)
                Return _Recibo
            End Get
            Set(value As recibo)
                _Recibo = value
            End Set
        End Property

        Private _Factura As factura
        Public Property Factura As factura
            Get
                If _Factura Is Nothing Then _Factura = If(PorId(Of factura)(ClsVariablesSesion.Instancia.getConn, "factura", factura_id), New factura)
                Return _Factura
            End Get
            Set(value As factura)
                _Factura = value
            End Set
        End Property

        Private _Cuenta As cuenta
        Public ReadOnly Property vDescripcionCuenta As String
            Get
                Return Referencia(_Cuenta, "cuenta", cuenta_id).descripcion
            End Get
        End Property

        ''' <summary>The invoice's number, or the account's description for a line with no invoice.</summary>
        Public ReadOnly Property descripcion As String
            Get
                Return If(factura_id > 0, Factura.v_PrefijoTipoNro, vDescripcionCuenta)
            End Get
        End Property

        ''' <summary>Copies a result row into O (the columns to the properties of the same name).</summary>
        Public Sub CargarFila(ByVal Fila As DataRow, ByVal O As Object)
            Cargar(Fila, O)
        End Sub

        Public Shared Function FillListByRecibosIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of recibo_linea)
            Return Consultar(Of recibo_linea)(Conn, "SELECT * FROM recibo_linea WHERE recibo_id IN (@p0) ORDER BY id", Ids)
        End Function

        Public Shared Function FillListByFacturaIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of recibo_linea)
            Return Consultar(Of recibo_linea)(Conn, "SELECT * FROM recibo_linea WHERE factura_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
