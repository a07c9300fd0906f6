Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A cheque: own (pertenece PROPIO, drawn on banco_sucursal_cuenta_id) or of a third party
    ''' (pertenece TERCERO, of banco), due on vencimiento.
    ''' </summary>
    Public Class cheque
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_cheque As String = ""
        Public Property banco As String = ""
        ''' <summary>
        ''' Only the exact text "PROPIO" makes v_Banco use the account; any other value, TERCERO
        ''' included, uses the banco text.
        ''' </summary>
        Public Property pertenece As String = ""
        Public Property banco_sucursal_cuenta_id As Integer
        Public Property importe As Decimal
        Public Property vencimiento As Date
        Public Property fecha_cobro As Date
        Public Property entidad_id As Integer

        Private _Banco_sucursal_cuenta As banco_sucursal_cuenta
        Public ReadOnly Property Banco_sucursal_cuenta As banco_sucursal_cuenta
            Get
                Return Referencia(_Banco_sucursal_cuenta, "banco_sucursal_cuenta", banco_sucursal_cuenta_id)
            End Get
        End Property

        ''' <summary>The bank: the account's description for an own cheque, else banco.</summary>
        Public ReadOnly Property v_Banco As String
            Get
                ' An own cheque with banco_sucursal_cuenta_id 0 also falls back to banco. The
                ' account is then never looked up, because AndAlso stops at the first false test.
                Return If(pertenece = "PROPIO" AndAlso banco_sucursal_cuenta_id > 0, Banco_sucursal_cuenta.v_Descripcion, banco)
            End Get
        End Property

        Public ReadOnly Property vDetalle As String
            Get
                ' Builds text with "Ch", the number and the bank, then vencimiento as a short date
                ' and importe as currency, both formatted with the current culture.
                Return String.Format("Ch {0} {1} {2:d} {3:c}", nro_cheque, v_Banco, vencimiento, importe)
            End Get
        End Property

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of cheque)
            ' Cheques whose id is in Ids, ordered by id; the whole list is passed as the single
            ' argument @p0.
            Return Consultar(Of cheque)(Conn, "SELECT * FROM cheque WHERE id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
