Namespace Global.modEntities

    ''' <summary>A set of colouring rules of a report (table regla_aplica), found by the report's name.</summary>
    Public Class regla_aplica
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property descripcion As String = ""
        Public Property baja As Boolean

        Private _lstRegla As List(Of regla)
        ''' <summary>Its rules; set to Nothing to read them again.</summary>
        Public Property lstRegla As List(Of regla)
            Get
                Return Hijos(_lstRegla, "regla", "regla_aplica_id", id)
            End Get
            Set(value As List(Of regla))
                _lstRegla = value
            End Set
        End Property

        Private _lstReglaCampo As List(Of regla_campo)
        ''' <summary>The report's fields its rules may test; set to Nothing to read them again.</summary>
        Public Property lstReglaCampo As List(Of regla_campo)
            Get
                Return Hijos(_lstReglaCampo, "regla_campo", "regla_aplica_id", id)
            End Get
            Set(value As List(Of regla_campo))
                _lstReglaCampo = value
            End Set
        End Property

        ''' <summary>The id of the rule set named nombre, added with descripcion when missing.</summary>
        Public Shared Function getReglaAplicaId(ByVal nombre As String, Optional ByVal descripcion As String = "") As Integer
            Dim Conn = ClsVariablesSesion.Instancia.getConn
            Dim Id = Escalar(Conn, "SELECT id FROM regla_aplica WHERE nombre = @p0 ORDER BY id LIMIT 1", nombre)
            If Id IsNot Nothing Then Return CInt(Id)
            Return CInt(Ejecutar(Conn, "INSERT INTO regla_aplica (nombre, descripcion) VALUES (@p0, @p1)", nombre, descripcion))
        End Function

    End Class

End Namespace
