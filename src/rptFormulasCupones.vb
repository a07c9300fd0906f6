''' <summary>Subreport: the coupon formulas of a card's charge plans (rptFormulasTarjetas).</summary>
Public Class rptFormulasCupones
    Inherits RptSubListado(Of modEntities.tarjeta_cuenta)

    Public Sub New()
        MyBase.New("rptFormulasCupones", 2.5R, {"Tarjeta", "=v_TarjetaNombre"}, {"Cuotas", "=v_plan_cuotas"}, {"Cuenta", "=cuenta_id"}, {"Coeficiente", "=coeficiente"})
    End Sub
End Class
