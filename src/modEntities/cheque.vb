Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A cheque (table cheque): PROPIO when the company drew it, else a third party's.</summary>
    Public Class cheque
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nro_cheque As String = ""
        Public Property banco As String = ""
        Public Property importe As Decimal
        Public Property fecha_cobro As Date
        Public Property entidad_id As Integer
        Public Property pertenece As String = ""

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of cheque)
            Return Consultar(Of cheque)(Conn, "SELECT * FROM cheque WHERE id IN (@p0) ORDER BY id", Ids)
        End Function
    End Class

End Namespace
