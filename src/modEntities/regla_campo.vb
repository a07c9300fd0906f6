Namespace Global.modEntities

    ''' <summary>A field of a report that its rules may test (table regla_campo); tipo is Texto, Numero, Logico or Fecha.</summary>
    Public Class regla_campo
        Inherits EntidadBase

        Public Property id As Integer
        Public Property regla_aplica_id As Integer
        Public Property nombre As String = ""
        Public Property tipo As String = ""
        Public Property descripcion As String = ""

        Private _lstReglaCondicion As List(Of regla_condicion)
        ''' <summary>The conditions on this field.</summary>
        Public ReadOnly Property lstReglaCondicion As List(Of regla_condicion)
            Get
                Return Hijos(_lstReglaCondicion, "regla_condicion", "regla_campo_id", id)
            End Get
        End Property

        ''' <summary>The id of the field nombre of the rule set, added with tipo and descripcion when missing.</summary>
        Public Shared Function getCampoId(ByVal nombre As String, ByVal tipo As String, ByVal regla_aplica_id As Integer, Optional ByVal descripcion As String = "") As Integer
            Dim Conn = ClsVariablesSesion.Instancia.getConn
            Dim Id = Escalar(Conn, "SELECT id FROM regla_campo WHERE nombre = @p0 AND regla_aplica_id = @p1 ORDER BY id LIMIT 1", nombre, regla_aplica_id)
            If Id IsNot Nothing Then Return CInt(Id)
            Return CInt(Ejecutar(Conn, "INSERT INTO regla_campo (nombre, tipo, regla_aplica_id, descripcion) VALUES (@p0, @p1, @p2, @p3)", nombre, tipo, regla_aplica_id, descripcion))
        End Function

    End Class

End Namespace
