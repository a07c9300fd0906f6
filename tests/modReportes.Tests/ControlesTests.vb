Imports System.Windows.Forms
Imports UC_FechaAmigable

Public Class ControlesTests

    ' The date filter of the reports: a named range fills Desde at 00:00 and Hasta at the end of its
    ' last day; touching a picker turns the range into "Personalizar", which ReporteVentasPorHorario reads.
    <Fact>
    Public Sub FechaAmigableOfreceSusRangos()
        Dim fe As New UcFechaAmigable
        Dim hoy = Date.Today
        Assert.Equal(hoy, fe.FechaDesde)
        Assert.Equal(hoy.AddDays(1).AddSeconds(-1), fe.FechaHasta)

        fe.SetDefecto("Semana pasada")
        Dim lunes = hoy.AddDays(-((hoy.DayOfWeek + 6) Mod 7) - 7)
        Assert.Equal(DayOfWeek.Monday, fe.FechaDesde.DayOfWeek)
        Assert.Equal(lunes, fe.FechaDesde)
        Assert.Equal(lunes.AddDays(7).AddSeconds(-1), fe.FechaHasta)

        fe.SetDefecto("Mes pasado")
        Dim mes = New Date(hoy.Year, hoy.Month, 1)
        Assert.Equal(mes.AddMonths(-1), fe.FechaDesde)
        Assert.Equal(mes.AddSeconds(-1), fe.FechaHasta)

        fe.setFormat(DateTimePickerFormat.Custom, "dd/MM/yy HH:mm")
        fe.Controls.OfType(Of DateTimePicker)().First().Value = hoy.AddHours(8)
        Assert.Contains("personalizar", fe.Combo.Text.ToLower)
        Assert.Equal(hoy.AddHours(8), fe.FechaDesde)
    End Sub

End Class
