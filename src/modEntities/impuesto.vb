Namespace Global.modEntities

    ''' <summary>A tax (tipo CREDITO or DEBITO, grupo IVA, SUNTUARIO, ...) of rate valor, booked to cuenta_id.</summary>
    Public Class impuesto
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property tipo As String = ""
        Public Property grupo As String = ""
        Public Property valor As Decimal
        Public Property cuenta_id As Integer
        Public Property orden As Integer
        Public Property es_retencion As Boolean

        Private _Cuenta As cuenta
        Public ReadOnly Property Cuenta As cuenta
            Get
                Return Referencia(_Cuenta, "cuenta", cuenta_id)
            End Get
        End Property

        Public ReadOnly Property v_nombre As String
            Get
                Return nombre
            End Get
        End Property

        ''' <summary>The description of the tax's account.</summary>
        Public ReadOnly Property v_cuenta As String
            Get
                Return Cuenta.descripcion
            End Get
        End Property

    End Class

End Namespace
