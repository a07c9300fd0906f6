''' <summary>
''' Holds one sales row; the constructor starts the date at a fixed early value, strings empty and
''' total zero, so no field starts as Nothing.
''' </summary>
Public Class oVentas

    Property fecha As Date
    Property tipopago As String
    Property tipo As String
    Property comprobante As String
    Property cliente As String
    Property documento As String
    Property total As Decimal

    Public Sub New()
        fecha = "1900-01-01"
        comprobante = ""
        tipopago = ""
        tipo = ""
        cliente = ""
        documento = ""
        total = 0
    End Sub

End Class
