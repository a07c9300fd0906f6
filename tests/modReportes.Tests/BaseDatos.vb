Imports System.IO
Imports System.Reflection
Imports modEntities
Imports Xunit.Sdk

' Every test starts from the database as db/schema.sql leaves it.
<Assembly: BaseDatosLimpia>

''' <summary>
''' Before each test: every table of the database emptied and the start rows of db/schema.sql
''' inserted again, so no test sees the rows another one left.
''' </summary>
<AttributeUsage(AttributeTargets.Assembly Or AttributeTargets.Class Or AttributeTargets.Method)>
Public Class BaseDatosLimpiaAttribute
    Inherits BeforeAfterTestAttribute

    Private Shared _Inserts As String

    Public Overrides Sub Before(ByVal metodo As MethodInfo)
        ' The invoices an earlier test loaded are forgotten, as their ids come again in this one.
        CType(GetType(factura).GetField("Cargadas", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), IDictionary).Clear()
        If _Inserts Is Nothing Then
            Dim Esquema = Path.Combine(Path.GetDirectoryName(GetType(BaseDatosLimpiaAttribute).Assembly.Location), "..", "..", "..", "..", "..", "db", "schema.sql")
            _Inserts = String.Join(vbLf, File.ReadAllLines(Esquema).Where(Function(l) l.StartsWith("INSERT INTO")))
        End If
        Dim Conn = ClsVariablesSesion.Instancia.getConn
        Dim Tablas = Mapeo.Tabla(Conn, "SELECT table_name, IFNULL(auto_increment, 0) > 1 FROM information_schema.tables WHERE table_schema = DATABASE() AND table_type = 'BASE TABLE'").Rows.Cast(Of DataRow)
        ' A table whose ids have moved on is truncated, so its next id is the one a fresh database gives.
        Mapeo.Ejecutar(Conn, "SET FOREIGN_KEY_CHECKS = 0; " & String.Join(" ", Tablas.Select(Function(f) If(CInt(f(1)) = 1, "TRUNCATE TABLE `", "DELETE FROM `") & CStr(f(0)) & "`;")) & " SET FOREIGN_KEY_CHECKS = 1; " & _Inserts)
    End Sub

End Class
