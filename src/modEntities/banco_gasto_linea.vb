Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A line of bank charges: an amount of an expense type or of a tax (impuesto_id).</summary>
    Public Class banco_gasto_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property banco_gasto_id As Integer
        ''' <summary>
        ''' The line carries its own proceso_id, so FillListByProcesoIds can fetch an operation's
        ''' lines without going through banco_gasto.
        ''' </summary>
        Public Property proceso_id As Integer
        ''' <summary>
        ''' gasto_tipo_id and impuesto_id point to separate tables, and Gasto_tipo and Impuesto
        ''' resolve each one independently.
        ''' </summary>
        Public Property gasto_tipo_id As Integer
        Public Property impuesto_id As Integer
        Public Property importe As Decimal

        Private _Banco_gasto As banco_gasto
        ''' <summary>
        ''' Unlike the other references here, this one has a setter, which stores the given charge
        ''' in _Banco_gasto, the field Referencia receives.
        ''' </summary>
        Public Property Banco_gasto As banco_gasto
            Get
                Return Referencia(_Banco_gasto, "banco_gasto", banco_gasto_id)
            End Get
            Set(value As banco_gasto)
                _Banco_gasto = value
            End Set
        End Property

        Private _Gasto_tipo As gasto_tipo
        Public ReadOnly Property Gasto_tipo As gasto_tipo
            Get
                Return Referencia(_Gasto_tipo, "gasto_tipo", gasto_tipo_id)
            End Get
        End Property

        Private _Impuesto As impuesto
        Public ReadOnly Property Impuesto As impuesto
            Get
                Return Referencia(_Impuesto, "impuesto", impuesto_id)
            End Get
        End Property

        Public Shared Function FillListByProcesoIds(ByVal Ids As List(Of Integer), ByVal Conn As MySqlConnection) As List(Of banco_gasto_linea)
            ' The Ids list is bound to @p0 inside IN, and rows are ordered by id.
            Return Consultar(Of banco_gasto_linea)(Conn, "SELECT * FROM banco_gasto_linea WHERE proceso_id IN (@p0) ORDER BY id", Ids)
        End Function

    End Class

End Namespace
