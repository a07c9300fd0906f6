Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>An account of the chart of accounts; madre_id is its parent account (0 for a root).</summary>
    Public Class cuenta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property madre_id As Integer
        Public Property descripcion As String = ""
        Public Property moneda_id As Integer = 1
        ''' <summary>The type of the account's tree, read on its root (esTipo); the column is tipo_cuenta, as forma_pago's tipo is read bare where the two tables join.</summary>
        Public Property tipo_cuenta As Integer
        Public Property imputable As Boolean = True
        Public Property EstadoFila As String = ""
        ''' <summary>The income account paired with this one (the other side of a sale), 0 when none.</summary>
        Public Property ingreso As Integer
        ''' <summary>The receivable account paired with this one, 0 when none.</summary>
        Public Property acobrar As Integer
        ''' <summary>The tax, discount, surcharge and voucher-payment accounts paired with this one, 0 when none.</summary>
        Public Property impuesto As Integer
        Public Property bonificacion As Integer
        Public Property recargo As Integer
        Public Property pagoVale As Integer
        Public Property DescripcionModif As String = ""

        Private _Moneda As moneda
        Public Property Moneda As moneda
            Get
                If _Moneda Is Nothing Then _Moneda = If(PorId(Of moneda)(ClsVariablesSesion.Instancia.getConn, "moneda", moneda_id), New moneda)
                Return _Moneda
            End Get
            Set(value As moneda)
                _Moneda = value
            End Set
        End Property

        Public ReadOnly Property v_IdDescripcion As String
            Get
                Return id & " - " & descripcion
            End Get
        End Property

        Private _CuentaMadre As cuenta
        Public ReadOnly Property CuentaMadre As cuenta
            Get
                Return Referencia(_CuentaMadre, "cuenta", madre_id)
            End Get
        End Property

        Public Function Clone() As cuenta
            Return DirectCast(MemberwiseClone(), cuenta)
        End Function

        Private _vCuentaIngreso As cuenta
        Public ReadOnly Property vCuentaIngreso As cuenta
            Get
                Return Referencia(_vCuentaIngreso, "cuenta", ingreso)
            End Get
        End Property

        Private _vCuentaACobrar As cuenta
        Public ReadOnly Property vCuentaACobrar As cuenta
            Get
                Return Referencia(_vCuentaACobrar, "cuenta", acobrar)
            End Get
        End Property

        ''' <summary>The account of the stock this account belongs to: itself or the nearest parent that has an income account.</summary>
        Public Function GetCuentaStk() As cuenta
            Dim Actual = Me
            Dim Vistos As New HashSet(Of Integer)
            While Actual.ingreso = 0 AndAlso Actual.madre_id > 0 AndAlso Vistos.Add(Actual.id)
                Dim Madre = PorId(Of cuenta)(ClsVariablesSesion.Instancia.getConn, "cuenta", Actual.madre_id)
                If Madre Is Nothing Then Exit While
                Actual = Madre
            End While
            Return Actual
        End Function

        ''' <summary>The direct child accounts.</summary>
        Public ReadOnly Property vLstHijos As List(Of cuenta)
            Get
                Return Consultar(Of cuenta)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM cuenta WHERE madre_id=@p0 AND id<>@p0", id)
            End Get
        End Property

        ''' <summary>The root of this account's tree.</summary>
        Public Function getRoot() As cuenta
            Dim Actual = Me
            Dim Vistos As New HashSet(Of Integer)
            While Actual.madre_id > 0 AndAlso Actual.madre_id <> Actual.id AndAlso Vistos.Add(Actual.id)
                Dim Madre = PorId(Of cuenta)(ClsVariablesSesion.Instancia.getConn, "cuenta", Actual.madre_id)
                If Madre Is Nothing Then Exit While
                Actual = Madre
            End While
            Return Actual
        End Function

        Public Function esTipo(ByVal Tipo As Integer) As Boolean
            Return getRoot().tipo_cuenta = Tipo
        End Function

        ''' <summary>Every descendant of Madre (children, their children, ...), Madre left out.</summary>
        Public Shared Function getHijosRecursive(ByVal Madre As cuenta) As List(Of cuenta)
            Dim Resultado As New List(Of cuenta)
            If Madre Is Nothing Then Return Resultado
            Dim Pendientes As New List(Of Integer) From {Madre.id}
            Dim Vistos As New HashSet(Of Integer) From {Madre.id}
            While Pendientes.Count > 0
                Dim Hijos = Consultar(Of cuenta)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM cuenta WHERE madre_id IN (@p0)", Pendientes).FindAll(Function(c) Vistos.Add(c.id))
                Resultado.AddRange(Hijos)
                Pendientes = Hijos.Select(Function(c) c.id).ToList
            End While
            Return Resultado
        End Function

        ''' <summary>One account per product category name (only descripcion is set).</summary>
        Public Shared Function FillListFromRubro(ByVal Conn As MySqlConnection) As List(Of cuenta)
            Return Consultar(Of cuenta)(Conn, "SELECT DISTINCT descripcion FROM rubro")
        End Function

        ''' <summary>One account per work price name (only descripcion is set).</summary>
        Public Shared Function FillListFromTrabajoPrecio(ByVal Conn As MySqlConnection) As List(Of cuenta)
            Return Consultar(Of cuenta)(Conn, "SELECT DISTINCT descripcion FROM trabajo_precio")
        End Function

        Public Function Insert(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing) As Integer
            If id > 0 Then
                Ejecutar(Conn, "INSERT INTO cuenta (id, madre_id, descripcion, moneda_id, tipo_cuenta, imputable) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", id, madre_id, descripcion, moneda_id, tipo_cuenta, imputable)
            Else
                id = CInt(Ejecutar(Conn, "INSERT INTO cuenta (madre_id, descripcion, moneda_id, tipo_cuenta, imputable) VALUES (@p0, @p1, @p2, @p3, @p4)", madre_id, descripcion, moneda_id, tipo_cuenta, imputable))
            End If
            Return id
        End Function

        Public Sub Update(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing)
            Ejecutar(Conn, "UPDATE cuenta SET madre_id=@p0, descripcion=@p1, moneda_id=@p2, tipo_cuenta=@p3, imputable=@p4 WHERE id=@p5", madre_id, descripcion, moneda_id, tipo_cuenta, imputable, id)
        End Sub

        Public Sub Delete(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing)
            Ejecutar(Conn, "DELETE FROM cuenta WHERE id=@p0", id)
        End Sub

    End Class

End Namespace
