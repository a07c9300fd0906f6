Imports System.Configuration
Imports modEntities

''' <summary>
''' The start: opens the session from the settings of App.config and shows FrmReportes with the
''' report named by the first argument.
''' </summary>
Public Module Program

    <STAThread>
    Public Sub Main(ByVal args As String())
        If args.Length = 0 Then
            Console.WriteLine("Uso: modReportes.exe <NombreReporte>    (por ejemplo: modReportes.exe FlujoFondos)")
            Return
        End If
        ClsVariablesSesion.Instancia.Iniciar(CInt(ConfigurationManager.AppSettings("IdUsuario")), CInt(ConfigurationManager.AppSettings("IdSucursal")))
        Application.EnableVisualStyles()
        Dim frm As New FrmReportes With {.NombreFuncion = args(0)}
        Application.Run(frm)
    End Sub

End Module
