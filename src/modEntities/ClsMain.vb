Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' The base of the report helper classes (Cls*): the session's connection and dates, and the
    ''' shared helpers they use.
    ''' </summary>
    Public Class ClsMain

    End Class

End Namespace
