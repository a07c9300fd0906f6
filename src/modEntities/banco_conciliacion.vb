Namespace Global.modEntities

    ''' <summary>
    ''' The date a journal entry was matched with the bank statement (table banco_conciliacion);
    ''' 1/1/1900, the ERP's empty date, while it is not.
    ''' </summary>
    Public Class banco_conciliacion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property libro_diario_id As Integer
        Public Property banco_conciliado As Date = #1/1/1900#
    End Class

End Namespace
