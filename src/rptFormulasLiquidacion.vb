''' <summary>Subreport: the settlement formulas of a card (rptFormulasTarjetas).</summary>
Public Class rptFormulasLiquidacion
    Inherits RptSubListado(Of modEntities.tarjeta_cuenta)

    Public Sub New()
        MyBase.New("rptFormulasLiquidacion", 3.3R, {"Tarjeta", "=v_TarjetaNombre"}, {"Cuenta", "=cuenta_id"}, {"Coeficiente", "=coeficiente"})
    End Sub
End Class
