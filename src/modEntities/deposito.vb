Namespace Global.modEntities

    ''' <summary>A stock deposit (table deposito), in a sector of a branch.</summary>
    Public Class deposito
        Inherits EntidadBase

        ''' <summary>
        ''' Holds a stock deposit row and reaches its related rows on demand. Sector comes from
        ''' sector_id, and sucursal and sucursal_id are read through it. lst_DepositoEntidad gathers
        ''' the deposito_entidad rows whose deposito_id is this id. Usuario is read only once
        ''' usuario_id is positive.
        ''' </summary>
        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property descripcion As String = ""
        Public Property nro_deposito As Integer
        Public Property sector_id As Integer
        Public Property tipo As String = ""
        Public Property usuario_id As Integer
        Public Property EstadoFila As String = ""

        Private _lst_DepositoEntidad As List(Of deposito_entidad)
        Public ReadOnly Property lst_DepositoEntidad As List(Of deposito_entidad)
            Get
                Return Hijos(_lst_DepositoEntidad, "deposito_entidad", "deposito_id", id)
            End Get
        End Property

        Private _Sector As sector
        Public Property Sector As sector
            Get
                ' The setter writes the same backing field that this getter hands to Referencia,
                ' so a sector assigned by a caller is what Referencia receives.
                Return Referencia(_Sector, "sector", sector_id)
            End Get
            Set(value As sector)
                _Sector = value
            End Set
        End Property

        ''' <summary>The id of the branch of the deposit's sector.</summary>
        Public ReadOnly Property sucursal As Integer
            Get
                ' Without a sector the branch is 0, and sucursal_id passes that on unchanged.
                Return If(Sector Is Nothing, 0, Sector.sucursal_id)
            End Get
        End Property

        Public ReadOnly Property sucursal_id As Integer
            Get
                Return sucursal
            End Get
        End Property

        Private _Usuario As usuario
        ''' <summary>The user in charge of the deposit.</summary>
        Public ReadOnly Property Usuario As usuario
            Get
                ' With usuario_id 0 nothing is read and Nothing is returned.
                If _Usuario Is Nothing AndAlso usuario_id > 0 Then _Usuario = usuario.GetById(usuario_id)
                Return _Usuario
            End Get
        End Property

        Public ReadOnly Property v_NombreDesc As String
            Get
                ' A blank descripcion gives the bare nombre, with no trailing " - ".
                Return If(descripcion = "", nombre, nombre & " - " & descripcion)
            End Get
        End Property

    End Class

End Namespace
