Namespace Global.modFunciones

    ''' <summary>A small dialog that asks for one value, typed or picked from a list; the value is left in Tag.</summary>
    Public Class FrmIngresar
        Inherits Form

    End Class

End Namespace
