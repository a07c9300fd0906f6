Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A currency; cotizacion is its value in pesos (moneda 1), moneda_base_id the currency it is a variant of.</summary>
    Public Class moneda
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property simbolo As String = "$"
        ''' <summary>
        ''' Defaults to 1, so a currency whose rate was never set converts one to one with pesos.
        ''' </summary>
        Public Property cotizacion As Decimal = 1
        Public Property moneda_base_id As Integer
        Public Property moneda_depende_id As Integer
        Public Property orden As Integer
        Public Property EstadoFila As String = ""

        ''' <summary>
        ''' Needed because declaring New(id) removes the implicit parameterless constructor. It
        ''' keeps the property defaults.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>The currency of that id as the table holds it.</summary>
        Public Sub New(ByVal id As Integer)
            Dim Filas = Mapeo.Tabla(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM moneda WHERE id = @p0", id).Rows
            ' When no row has that id, the object keeps its defaults: id 0 and cotizacion 1.
            If Filas.Count > 0 Then CargarFila(Filas(0), Me)
        End Sub

        ''' <summary>An amount of this currency in pesos.</summary>
        Public Function Cotizar(ByVal Importe As Decimal) As Decimal
            ' 10 units at cotizacion 350 give 3500 pesos.
            Return Importe * cotizacion
        End Function

        ''' <summary>An amount in pesos in this currency.</summary>
        Public Function CotizarDePeso(ByVal Importe As Decimal) As Decimal
            ' The inverse of Cotizar: 3500 pesos at 350 give 10. A rate of 0 returns the amount
            ' unchanged instead of dividing by zero.
            Return If(cotizacion = 0, Importe, Importe / cotizacion)
        End Function

        ''' <summary>The base currency, or this one when it has none.</summary>
        Public ReadOnly Property v_Base_o_Moneda As moneda
            Get
                ' A missing or self-referencing base returns this currency without querying.
                If moneda_base_id <= 0 OrElse moneda_base_id = id Then Return Me
                ' Follows only one level, and falls back to this currency when the base row is not
                ' found.
                Return If(PorId(Of moneda)(ClsVariablesSesion.Instancia.getConn, "moneda", moneda_base_id), Me)
            End Get
        End Property

        Private _Moneda_Base As moneda
        ''' <summary>The base currency (empty when it has none).</summary>
        Public ReadOnly Property Moneda_Base As moneda
            Get
                Return Referencia(_Moneda_Base, "moneda", moneda_base_id)
            End Get
        End Property

        ''' <summary>The exchange rate to pesos.</summary>
        Public ReadOnly Property v_cotizacion As Decimal
            Get
                Return cotizacion
            End Get
        End Property

        Public ReadOnly Property v_BaseYCotizacion As String
            Get
                ' The base's name with this currency's own rate, which has at least two and at
                ' most four decimals: 350 gives "350.00" and 1.23456 gives "1.2346".
                Return v_Base_o_Moneda.nombre & " (" & cotizacion.ToString("0.00##") & ")"
            End Get
        End Property

        Public Function TienenMismaBase(ByVal Otra As moneda) As Boolean
            ' Compares base ids, so two currencies with no base match only if they are the same
            ' id. Nothing gives False.
            Return Otra IsNot Nothing AndAlso v_Base_o_Moneda.id = Otra.v_Base_o_Moneda.id
        End Function

        Public Function Insert(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing) As Integer
            ' id is replaced by the value Ejecutar returns. EstadoFila is not written.
            id = CInt(Ejecutar(Conn, "INSERT INTO moneda (nombre, simbolo, cotizacion, moneda_base_id, moneda_depende_id, orden) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                               nombre, simbolo, cotizacion, moneda_base_id, moneda_depende_id, orden))
            Return id
        End Function

        Public Sub Update(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing)
            ' Writes the same six columns as Insert, and the current id selects the row.
            Ejecutar(Conn, "UPDATE moneda SET nombre=@p0, simbolo=@p1, cotizacion=@p2, moneda_base_id=@p3, moneda_depende_id=@p4, orden=@p5 WHERE id=@p6",
                     nombre, simbolo, cotizacion, moneda_base_id, moneda_depende_id, orden, id)
        End Sub

        Public Sub Delete(ByVal Conn As MySqlConnection, Optional ByVal Trn As MySqlTransaction = Nothing)
            Ejecutar(Conn, "DELETE FROM moneda WHERE id=@p0", id)
        End Sub

    End Class

End Namespace
