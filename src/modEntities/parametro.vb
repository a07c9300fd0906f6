Namespace Global.modEntities

    ''' <summary>
    ''' A row of the table parametro: one named setting of the ERP, for every branch (sucursal_id 0)
    ''' or for one branch.
    ''' </summary>
    Public Class parametro
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String
        Public Property valor As String
        Public Property descripcion As String
        Public Property categoria As String
        Public Property sucursal_id As Integer

        ''' <summary>The value stored under nombre; when the row is missing the default is stored and returned.</summary>
        Public Shared Function GetValor(ByVal nombre As String, Optional ByVal defecto As String = "", Optional ByVal descripcion As String = "",
                                        Optional ByVal acceso As ClsEnumerados.Acceso = ClsEnumerados.Acceso.Usuario, Optional ByVal categoria As String = "") As String
            Return GetValor(nombre, defecto, descripcion, 0, acceso, categoria)
        End Function

        ''' <summary>The value stored under nombre ("" stored when missing); an obligatorio one left empty stops the caller with its name.</summary>
        Public Shared Function GetValor(ByVal nombre As String, ByVal obligatorio As Boolean) As String
            Dim valor = GetValor(nombre)
            If obligatorio AndAlso valor = "" Then Throw New ApplicationException("Falta el parámetro " & nombre)
            Return valor
        End Function

        ''' <summary>The value of a branch's setting: its own row, else the row of every branch.</summary>
        Public Shared Function GetValor(ByVal nombre As String, ByVal defecto As String, ByVal descripcion As String, ByVal sucursal_id As Integer) As String
            Return GetValor(nombre, defecto, descripcion, sucursal_id, ClsEnumerados.Acceso.Usuario, "")
        End Function

        Public Shared Function GetValor(ByVal nombre As String, ByVal defecto As String, ByVal descripcion As String, ByVal sucursal_id As Integer,
                                        ByVal acceso As ClsEnumerados.Acceso, ByVal categoria As String) As String
            Dim Conn = ClsVariablesSesion.Instancia.getConn
            Dim P = Mapeo.ConsultarUno(Of parametro)(Conn,
                "SELECT * FROM parametro WHERE nombre = @p0 AND sucursal_id IN (0, @p1) ORDER BY sucursal_id DESC LIMIT 1", nombre, sucursal_id)
            If P IsNot Nothing Then Return If(P.valor, "")
            Mapeo.Ejecutar(Conn, "INSERT INTO parametro (nombre, valor, descripcion, acceso, categoria, sucursal_id) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                           nombre, If(defecto, ""), If(descripcion, ""), CInt(acceso), If(categoria, ""), sucursal_id)
            Return If(defecto, "")
        End Function

    End Class

End Namespace
