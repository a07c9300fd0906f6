Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A row of the table telefono: a phone of an entity.</summary>
    Public Class telefono
        Inherits EntidadBase

        Public Property id As Integer
        Public Property entidad_id As Integer
        Public Property tipo As String = ""
        Public Property cod_area As String = ""
        Public Property numero As String = ""
        Public Property horario_manana As String = ""
        Public Property horario_tarde As String = ""
        Public Property predeterminado As Boolean
        Public Property observaciones As String = ""

        ''' <summary>"cod_area-numero", or the number alone when the area code is empty or 0.</summary>
        Public ReadOnly Property v_telefono As String
            Get
                Dim a = If(cod_area, "").Trim, n = If(numero, "").Trim
                If a = "" OrElse a = "0" Then Return n
                Return If(n = "", a, a & "-" & n)
            End Get
        End Property

        Public Shared Function FillListByEntidadIds(Ids As List(Of Integer), Conn As MySqlConnection) As List(Of telefono)
            Return Consultar(Of telefono)(Conn, "SELECT * FROM telefono WHERE entidad_id IN (@p0) ORDER BY entidad_id, id", Ids)
        End Function

    End Class

End Namespace
