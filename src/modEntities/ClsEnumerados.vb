Namespace Global.modEntities

    ''' <summary>
    ''' The ERP's lookup lists, each read from its table the first time it is used, and the enums
    ''' the modules share.
    ''' </summary>
    Public Class ClsEnumerados

        Public Shared Property Instancia As New ClsEnumerados

        ''' <summary>Who may see or change a parameter.</summary>
        Public Enum Acceso
            Usuario = 0
            Lectura
            Solo_Lectura
            SoloLectura
            Medio
            Avanzado
            Editar
            Administrador
            Reportes
            Venta
            Composicion_Comprobante
            Equipo
            Termitar
            Acceso_Restringuido
            EntrConfig
            NoUsuario
            Usuario_Final
            Sistema
            SoloSistema
            Solo_Desarrollo
        End Enum

        Public Enum TipoPDF
            Ninguno = 0
        End Enum

        Public Enum Ee_Productos
            Todos = 0
            Con_stock = 1
        End Enum

    End Class

End Namespace
