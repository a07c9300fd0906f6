Namespace Global.modEntities

    ''' <summary>
    ''' A service contract (table contrato) of a holder (entidad_id) and its adherents (table contrato_entidad);
    ''' its services are those of the invoice lines that bill it.
    ''' </summary>
    Public Class contrato
        Inherits EntidadBase

        Public Property id As Integer
        Public Property numero As String = ""
        Public Property entidad_id As Integer
        Public Property fecha_inicio As Date
        Public Property contrato_id As Integer
        Public Property descripcion As String = ""

        Private _lstContratoEntidad As List(Of entidad)
        ''' <summary>The entities of the contract, the holder among them.</summary>
        Public ReadOnly Property lstContratoEntidad As List(Of entidad)
            Get
                If _lstContratoEntidad Is Nothing Then _lstContratoEntidad = Consultar(Of entidad)(ClsVariablesSesion.Instancia.getConn, "SELECT e.* FROM contrato_entidad ce JOIN entidad e ON e.id = ce.entidad_id WHERE ce.contrato_id = @p0 ORDER BY ce.id", id)
                Return _lstContratoEntidad
            End Get
        End Property

        ''' <summary>The names of the adherents (all but the holder), one a line; at most Maximo of them when Maximo > 0.</summary>
        Public ReadOnly Property vEntidadesSinTitularStr(Optional Maximo As Integer = 0) As String
            Get
                Dim Adherentes = lstContratoEntidad.Where(Function(e) e.id <> entidad_id).Select(Function(e) e.ApeyNom)
                If Maximo > 0 Then Adherentes = Adherentes.Take(Maximo)
                Return String.Join(vbNewLine, Adherentes)
            End Get
        End Property

        ''' <summary>The services billed under the contract, comma-separated.</summary>
        Public ReadOnly Property vServiciosStr As String
            Get
                Dim Dt = Tabla(ClsVariablesSesion.Instancia.getConn, "SELECT DISTINCT s.descripcion FROM factura_linea fl JOIN servicio s ON s.id = fl.servicio_id WHERE fl.contrato_id = @p0 ORDER BY s.descripcion", id)
                Return String.Join(", ", Dt.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
            End Get
        End Property

        ''' <summary>"TITULAR" for a holder's contract, "ADHERENTE" for one added (contrato_id) to another.</summary>
        Public ReadOnly Property vEsTitularAdh As String
            Get
                Return If(contrato_id > 0, "ADHERENTE", "TITULAR")
            End Get
        End Property

        Private _Principal As contrato
        ''' <summary>The contract it was added to, else itself.</summary>
        Private ReadOnly Property Principal As contrato
            Get
                Return If(contrato_id > 0, Referencia(_Principal, "contrato", contrato_id), Me)
            End Get
        End Property

        Private _vEntidadTitularAdic As entidad
        ''' <summary>The holder: the entity of the contract it was added to, else its own.</summary>
        Public ReadOnly Property vEntidadTitularAdic As entidad
            Get
                Return Referencia(_vEntidadTitularAdic, "entidad", Principal.entidad_id)
            End Get
        End Property

        ''' <summary>The start of the contract it was added to for an adherent's, else its own.</summary>
        Public ReadOnly Property vFechaInicioSegunTipo As Date
            Get
                Return Principal.fecha_inicio
            End Get
        End Property

    End Class

End Namespace
