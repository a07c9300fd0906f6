Namespace Global.modEntities

    ''' <summary>A credit or debit card brand, with its settlement account.</summary>
    Public Class tarjeta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property cuit As String = ""
        Public Property cuenta_id As Integer

        Private _Cuenta As cuenta
        Public ReadOnly Property Cuenta As cuenta
            Get
                Return Referencia(_Cuenta, "cuenta", cuenta_id)
            End Get
        End Property

        Private _lst_TarjetaCobro As List(Of tarjeta_cobro)
        ''' <summary>The card's charge plans.</summary>
        Public ReadOnly Property lst_TarjetaCobro As List(Of tarjeta_cobro)
            Get
                ' The plans are the tarjeta_cobro rows whose tarjeta_id equals this card's id.
                Return Hijos(_lst_TarjetaCobro, "tarjeta_cobro", "tarjeta_id", id)
            End Get
        End Property

        Private _lst_TarjetaCuenta As List(Of tarjeta_cuenta)
        ''' <summary>The settlement formulas of the card itself (those of no charge plan).</summary>
        Public ReadOnly Property lst_TarjetaCuenta As List(Of tarjeta_cuenta)
            Get
                ' Only rows with tarjeta_cobro_id 0 belong to the card itself, while a plan's rows
                ' are read through tarjeta_cobro.lst_TarjetaCuenta; this list is loaded on the
                ' first read, ordered by id, and then kept.
                If _lst_TarjetaCuenta Is Nothing Then _lst_TarjetaCuenta = Consultar(Of tarjeta_cuenta)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM tarjeta_cuenta WHERE tarjeta_id=@p0 AND tarjeta_cobro_id=0 ORDER BY id", id)
                Return _lst_TarjetaCuenta
            End Get
        End Property

        Public Overrides Function ToString() As String
            ' Lists and combos that show the object itself display the card's name.
            Return nombre
        End Function

    End Class

End Namespace
