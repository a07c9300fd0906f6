''' <summary>
''' Holds the fields of a record read or written by name, split into a version, a date, a CUIT, a
''' point of sale, a voucher type and number, an amount, currency data, receiver data and an
''' authorisation code.
''' </summary>
Public Class afip_qr_ver1

    Public Property ver As String
    Public Property fecha As String
    Public Property cuit As UInt64
    Public Property ptoVta As String
    Public Property tipoCmp As String
    Public Property nroCmp As String
    Public Property importe As Decimal
    Public Property moneda As String
    Public Property ctz As Decimal
    Public Property tipoDocRec As Integer
    Public Property nroDocRec As UInt64
    Public Property tipoCodAut As String
    Public Property codAut As UInt64

End Class
