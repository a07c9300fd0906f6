Namespace Global.modEntities

    ''' <summary>A row of the table zona: a delivery and sales zone, with its salesperson and driver.</summary>
    Public Class zona
        Inherits EntidadBase

        Public Property id As Integer
        Public Property codigo As String = ""
        Public Property nombre As String = ""
        Public Property descripcion As String = ""
        Public Property usuario_id As Integer
        Public Property usuario_chofer_id As Integer
        Public Property baja As Boolean

        Public ReadOnly Property vEsBaja As Boolean
            Get
                Return baja
            End Get
        End Property

        Public Property Usuario As usuario
            Get
                ' The user is looked up once, on first read. When no user has usuario_id, an empty
                ' new usuario is cached instead, so the getter never returns Nothing and does not
                ' retry the lookup. Assigning Nothing through the setter makes the next read look
                ' it up again.
                If _Usuario Is Nothing Then _Usuario = If(usuario.GetById(usuario_id), New usuario)
                Return _Usuario
            End Get
            Set(value As usuario)
                _Usuario = value
            End Set
        End Property
        Private _Usuario As usuario

        Public Property UsuarioChofer As usuario
            Get
                ' Uses the same lazy pattern as Usuario, but through the generic PorId on the
                ' session connection with usuario_chofer_id. A missing driver also gives an empty
                ' usuario.
                If _UsuarioChofer Is Nothing Then _UsuarioChofer = If(PorId(Of usuario)(ClsVariablesSesion.Instancia.getConn, "usuario", usuario_chofer_id), New usuario)
                Return _UsuarioChofer
            End Get
            Set(value As usuario)
                _UsuarioChofer = value
            End Set
        End Property
        Private _UsuarioChofer As usuario

        ''' <summary>The client branches of the zone.</summary>
        Public Property lstClienteSucursal As List(Of cliente_sucursal)
            Get
                ' The branches are queried once per instance by the zone's id. Later changes to
                ' cliente_sucursal rows are not seen until the setter replaces the list, and
                ' setting Nothing makes the next read query again.
                If _lstClienteSucursal Is Nothing Then _lstClienteSucursal = Consultar(Of cliente_sucursal)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM cliente_sucursal WHERE zona_id = @p0", id)
                Return _lstClienteSucursal
            End Get
            Set(value As List(Of cliente_sucursal))
                _lstClienteSucursal = value
            End Set
        End Property
        Private _lstClienteSucursal As List(Of cliente_sucursal)

        ''' <summary>
        ''' Returns nombre unchanged.
        ''' </summary>
        Public ReadOnly Property zona As String
            Get
                Return nombre
            End Get
        End Property

        ''' <summary>"codigo - nombre".</summary>
        Public ReadOnly Property v_CodNombre As String
            Get
                ' The If guards against a Nothing codigo or nombre. For example, codigo " 01 " and
                ' nombre "Centro" give "01 - Centro", and two empty values still give " - ".
                Return If(codigo, "").Trim & " - " & If(nombre, "").Trim
            End Get
        End Property

    End Class

End Namespace
