Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>The category of a process (sale, receipt, manual entry, ...).</summary>
    Public Class proceso_cat
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""

        Public Shared Function FillListByIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of proceso_cat)
            Return Consultar(Of proceso_cat)(Conn, "SELECT * FROM proceso_cat WHERE id IN (@p0)", Ids)
        End Function

        Public Function Insert(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing) As Integer
            ' Stores what Ejecutar returns for the insert, converted with CInt, as this object's
            ' id and also returns it, so the caller gets the new key.
            id = CInt(Ejecutar(Conn, "INSERT INTO proceso_cat (descripcion) VALUES (@p0)", descripcion))
            Return id
        End Function

    End Class

End Namespace
