Namespace Global.modEntities

    ''' <summary>The recorded state of an equipment (table equipo_estado); json holds the inspection's values.</summary>
    Public Class equipo_estado
        Inherits EntidadBase

        ''' <summary>
        ''' Records an equipment's state for an order or a quote. The raw inspection values stay in
        ''' json, and vEquipoAireEstado turns them into an EquipoAireEstado on each read. Equipo
        ''' resolves equipo_id through Referencia.
        ''' </summary>
        Public Property id As Integer
        Public Property equipo_id As Integer
        Public Property orden_id As Integer
        Public Property presupuesto_id As Integer
        Public Property fechahora As Date
        Public Property json As String = ""

        Private _Equipo As equipo
        Public Property Equipo As equipo
            Get
                Return Referencia(_Equipo, "equipo", equipo_id)
            End Get
            Set(value As equipo)
                _Equipo = value
            End Set
        End Property

        ''' <summary>The inspection of an air-conditioning unit, read from json.</summary>
        Public Class EquipoAireEstado
            Public Property sector As String = ""
            Public Property nroSerie As String = ""
            Public Property consumo As String = ""
            Public Property rango As String = ""
            Public Property presionInicial As Decimal
            Public Property presionFinal As Decimal
            Public Property estadoEquipo As String = ""
            Public Property observaciones As String = ""
        End Class

        Public ReadOnly Property vEquipoAireEstado As EquipoAireEstado
            Get
                ' A blank json yields an empty inspection with "" texts and zero pressures, and
                ' the deserializer is not called.
                If String.IsNullOrWhiteSpace(json) Then Return New EquipoAireEstado
                ' The json is deserialized anew on every read, so changes made to the returned
                ' object are not kept. Members whose keys are absent from the json keep their
                ' initial values.
                Return Newtonsoft.Json.JsonConvert.DeserializeObject(Of EquipoAireEstado)(json)
            End Get
        End Property

    End Class

End Namespace
