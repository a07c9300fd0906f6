Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A cheque's move: received or given in a payment (pago, pago_prov), with its ledger line.</summary>
    Public Class cheque_movimiento
        Inherits EntidadBase

        Public Property id As Integer
        Public Property cheque_id As Integer
        Public Property libro_diario_id As Integer
        Public Property pago_id As Integer
        Public Property pago_prov_id As Integer

        Private _Cheque As cheque
        Public Property Cheque As cheque
            Get
                Return Referencia(_Cheque, "cheque", cheque_id)
            End Get
            Set(value As cheque)
                ' Stores the given cheque in the field that the getter hands to Referencia.
                ' cheque_id is left unchanged, so a caller setting a different cheque must keep
                ' cheque_id in step.
                _Cheque = value
            End Set
        End Property

        Public Shared Function FillListByLibroDiarioIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of cheque_movimiento)
            ' Every move whose ledger line is among Ids, ordered by id, with the list passed as
            ' @p0.
            Return Consultar(Of cheque_movimiento)(Conn, "SELECT * FROM cheque_movimiento WHERE libro_diario_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
