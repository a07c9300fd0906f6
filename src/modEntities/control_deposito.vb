Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A count of a deposit (table control_deposito): the units the system holds, those counted and those registered.</summary>
    Public Class control_deposito
        Inherits EntidadBase

        Public Property id As Integer
        Public Property fecha As Date
        ''' <summary>
        ''' A confirmation date that was never set keeps the Date default (year 1), which
        ''' vConfirmado reads as unconfirmed.
        ''' </summary>
        Public Property confirmado As Date
        Public Property deposito_id As Integer
        Public Property grupo_dep_id As Integer
        Public Property usuario_id As Integer
        Public Property responsable_id As Integer
        Public Property sistema As Decimal
        Public Property fisico As Decimal
        Public Property registrado As Decimal
        Public Property vUsuarioAgrupa As usuario

        ''' <summary>Whether the count was confirmed (confirmado holds a date).</summary>
        Public ReadOnly Property vConfirmado As Boolean
            Get
                ' Any year up to 1900 counts as unset, which covers both the Date default and a
                ' 1900-01-01 placeholder.
                Return confirmado.Year > 1900
            End Get
        End Property

        Private _Grupo_dep_deposito As grupo_dep_deposito
        ''' <summary>The deposit's place in its group.</summary>
        Public Property Grupo_dep_deposito As grupo_dep_deposito
            Get
                ' The row is found by the pair of group and deposit. When there is no such row, a
                ' new empty grupo_dep_deposito is cached so v_deposito_orden does not fail.
                If _Grupo_dep_deposito Is Nothing Then _Grupo_dep_deposito = If(ConsultarUno(Of grupo_dep_deposito)(ClsVariablesSesion.Instancia.getConn,
                    "SELECT * FROM grupo_dep_deposito WHERE grupo_dep_id = @p0 AND deposito_id = @p1", grupo_dep_id, deposito_id), New grupo_dep_deposito)
                Return _Grupo_dep_deposito
            End Get
            Set(value As grupo_dep_deposito)
                _Grupo_dep_deposito = value
            End Set
        End Property

        Public ReadOnly Property v_deposito_orden As Integer
            Get
                ' The first read runs the grupo_dep_deposito query through the lazy property
                ' above.
                Return Grupo_dep_deposito.orden
            End Get
        End Property

        Private _Usuario As usuario
        Public Property Usuario As usuario
            Get
                ' Referencia gets the same field the setter writes, so an assigned usuario is what
                ' it receives.
                Return Referencia(_Usuario, "usuario", usuario_id)
            End Get
            Set(value As usuario)
                _Usuario = value
            End Set
        End Property

        Private _Responsable As usuario
        Public Property Responsable As usuario
            Get
                ' Like Usuario but keyed by responsable_id; both use the usuario table with
                ' separate cache fields.
                Return Referencia(_Responsable, "usuario", responsable_id)
            End Get
            Set(value As usuario)
                _Responsable = value
            End Set
        End Property

        ''' <summary>The minutes from the count's start to its confirmation (0 while unconfirmed).</summary>
        Public ReadOnly Property vDuracion As Integer
            Get
                ' CInt rounds TotalMinutes to the nearest integer, with halves going to the even
                ' number. For example, 10:00 to 11:30 gives 90, and 10:00:00 to 10:02:30 gives
                ' 2.5, which becomes 2.
                Return If(vConfirmado, CInt((confirmado - fecha).TotalMinutes), 0)
            End Get
        End Property

        Public ReadOnly Property vUsuario As String
            Get
                Return Usuario.usuario
            End Get
        End Property

        Public ReadOnly Property vResponsable As String
            Get
                Return Responsable.usuario
            End Get
        End Property

        ''' <summary>
        ''' Cache fields passed to Referencia by vGrupo and by both deposit properties;
        ''' v_deposito_nombre and v_deposito_NombreDesc share _Deposito.
        ''' </summary>
        Private _Grupo As grupo_dep
        Private _Deposito As deposito

        Public ReadOnly Property vGrupo As String
            Get
                Return Referencia(_Grupo, "grupo_dep", grupo_dep_id).descripcion
            End Get
        End Property

        Public ReadOnly Property v_deposito_nombre As String
            Get
                Return Referencia(_Deposito, "deposito", deposito_id).nombre
            End Get
        End Property

        Public ReadOnly Property v_deposito_NombreDesc As String
            Get
                Return Referencia(_Deposito, "deposito", deposito_id).v_NombreDesc
            End Get
        End Property

        ''' <summary>The counts of the days Desde to Hasta (whole days), of the deposit group and of the user (as counter or responsible) when &gt; 0.</summary>
        Public Shared Function FillListByFecha(ByRef _Conexion As MySqlConnection, ByVal Desde As Date, ByVal Hasta As Date, ByVal grupo_dep_id As Integer, ByVal usuario_id As Integer) As List(Of control_deposito)
            Dim F As New Filtro
            ' The range is half-open on whole days. For example, Desde 1 Mar 15:00 and Hasta 3 Mar
            ' give fecha >= 1 Mar 00:00 and fecha < 4 Mar 00:00.
            F.Donde("fecha >= " & F.P(Desde.Date) & " AND fecha < " & F.P(Hasta.Date.AddDays(1)))
            ' A value of 0 or less for either id leaves that filter out.
            If grupo_dep_id > 0 Then F.Donde("grupo_dep_id = " & F.P(grupo_dep_id))
            ' VB evaluates the concatenation left to right, so Valores.Count is read after F.P has
            ' added usuario_id. Count - 1 therefore reuses that same placeholder for
            ' responsable_id. This relies on F.P naming its placeholders "@p" plus the value's
            ' position.
            If usuario_id > 0 Then F.Donde("(usuario_id = " & F.P(usuario_id) & " OR responsable_id = @p" & (F.Valores.Count - 1) & ")")
            Return F.Consultar(Of control_deposito)("SELECT * FROM control_deposito", "ORDER BY fecha, id", _Conexion)
        End Function

        Public Function Clone() As control_deposito
            ' MemberwiseClone is shallow. The ids and dates are copied, but the cached usuario,
            ' deposit and group objects are shared with the original.
            Return DirectCast(MemberwiseClone(), control_deposito)
        End Function

    End Class

End Namespace
