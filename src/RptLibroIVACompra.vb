Imports modEntities

''' <summary>Libro Iva Compra: the IVA and SUNTUARIO credit of each purchase operation of the period.</summary>
Public Class RptLibroIVACompra
    Inherits RptListado

    ''' <summary>
    ''' Replaces the shared ClsVariablesSesion.Instancia for every caller that reads it, not only
    ''' this report.
    ''' </summary>
    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Libro Iva Compra")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        txtFechas.Value = Periodo(desde, hasta)
        ' The start is cut to midnight by .Date, and the end goes through FechaHoraHastaFin. Total
        ' adds both credits, so iva 21 and suntuario 5 give 26.
        tblDatos.DataSource = oLibroDiario.FillLibroCompra(desde.Date, modFunciones.FechaHoraHastaFin(hasta.Date)).
            Select(Function(l) New With {.Fecha = l.Fecha.ToShortDateString, .Comprobante = l.comprobante, .Proveedor = l.Entidad.ApeyNom,
                                         .Iva = l.iva, .Suntuario = l.suntuario, .Total = l.iva + l.suntuario}).ToList
    End Sub

End Class
