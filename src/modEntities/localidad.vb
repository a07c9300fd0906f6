Namespace Global.modEntities

    ''' <summary>A row of the table localidad: a town, with its postcode and province.</summary>
    Public Class localidad
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property cp As String = ""
        Public Property provincia_id As Integer

        Public Property Provincia As provincia
            Get
                ' Loads the province by provincia_id on the first read and caches it. When PorId
                ' returns Nothing, an empty provincia is cached instead, so v_provincia can read
                ' nombre. Setting Nothing makes the next read load it again.
                If _Provincia Is Nothing Then _Provincia = If(PorId(Of provincia)(ClsVariablesSesion.Instancia.getConn, "provincia", provincia_id), New provincia)
                Return _Provincia
            End Get
            Set(value As provincia)
                _Provincia = value
            End Set
        End Property
        Private _Provincia As provincia

        Public ReadOnly Property v_provincia As String
            Get
                Return Provincia.nombre
            End Get
        End Property

        ''' <summary>"localidad - provincia".</summary>
        Public ReadOnly Property vLocalidadProvincia As String
            Get
                ' The separator is added only when there is a province name: nombre "X" with a
                ' blank province gives "X", and with province "Y" gives "X - Y".
                Return If(String.IsNullOrWhiteSpace(v_provincia), nombre, nombre & " - " & v_provincia)
            End Get
        End Property

    End Class

End Namespace
