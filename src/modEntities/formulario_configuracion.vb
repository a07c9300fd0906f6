Namespace Global.modEntities

    ''' <summary>
    ''' The display settings of a form or report (table formulario_configuracion): configuracion is a JSON
    ''' object whose keys ("Ver Proveedor", ...) name comma-separated properties to show.
    ''' </summary>
    Public Class formulario_configuracion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre_form As String = ""
        Public Property configuracion As String = ""

        ''' <summary>The properties configured under Clave, in order; none when unset.</summary>
        Private Function Propiedades(ByVal Clave As String) As List(Of String)
            If String.IsNullOrWhiteSpace(configuracion) Then Return New List(Of String)
            Dim Datos = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Dictionary(Of String, String))(configuracion)
            Dim Valor As String = Nothing
            If Datos Is Nothing OrElse Not Datos.TryGetValue(Clave, Valor) OrElse Valor Is Nothing Then Return New List(Of String)
            Return Valor.Split(","c).Select(Function(x) x.Trim()).Where(Function(x) x <> "").ToList()
        End Function

        ''' <summary>The first property configured under Clave, else Defecto.</summary>
        Public Function GetPrimerPropiedad(ByVal Clave As String, ByVal Defecto As String) As String
            Return If(Propiedades(Clave).FirstOrDefault(), Defecto)
        End Function

        ''' <summary>The values of O's properties configured under Clave, joined with spaces; Defecto when O is Nothing or none is configured.</summary>
        Public Function GetString(ByVal O As Object, ByVal Clave As String, ByVal Defecto As String) As String
            Dim Lista = Propiedades(Clave)
            If O Is Nothing OrElse Lista.Count = 0 Then Return Defecto
            Return String.Join(" ", Lista.Select(Function(p) Convert.ToString(CallByName(O, p, CallType.Get))))
        End Function

    End Class

End Namespace
