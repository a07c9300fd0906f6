Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A VAT condition (table condicion_iva), with its code in the AFIP tables (afip_id).</summary>
    Public Class condicion_iva
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property afip_id As Integer

        ''' <summary>The AFIP code of the final consumer.</summary>
        Private Const AfipConsumidorFinal As Integer = 5

        ''' <summary>The final consumer's condition; an empty one when the table lacks it.</summary>
        Public Shared ReadOnly Property ConsumidorFinal As condicion_iva
            Get
                Return If(ConsultarUno(Of condicion_iva)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM condicion_iva WHERE afip_id = @p0 ORDER BY id", AfipConsumidorFinal), New condicion_iva)
            End Get
        End Property

        ''' <summary>The description of the condition with AFIP code AfipId; "" when there is none.</summary>
        Public Shared Function GetDescripcionPorAfipId(ByVal AfipId As Integer, ByVal Conn As MySqlConnection) As String
            Return If(Escalar(Conn, "SELECT descripcion FROM condicion_iva WHERE afip_id = @p0 ORDER BY id LIMIT 1", AfipId), "").ToString()
        End Function

    End Class

End Namespace
