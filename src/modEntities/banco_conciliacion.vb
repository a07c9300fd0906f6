Namespace Global.modEntities

    ''' <summary>The bank reconciliation of a ledger line: the date the bank statement showed it (1900-01-01 while unreconciled).</summary>
    Public Class banco_conciliacion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property libro_diario_id As Integer
        Public Property banco_conciliado As Date = #1/1/1900#

    End Class

End Namespace
