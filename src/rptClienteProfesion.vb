Imports modEntities

''' <summary>Profesiones de Clientes: the clients whose profession is celebrated within the period, with their phones.</summary>
Public Class rptClienteProfesion
    Inherits RptListado

    Public Sub New()
        MyBase.New("Profesiones de Clientes")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        txtFechas.Value = Periodo(desde, hasta)
        tblDatos.DataSource = (From c In New oRptClienteProfesion().FillListByProfesion(desde, hasta)
                               Select Profesion = c.profesion, Celebracion = c.fecha_celebracion.ToString("dd/MM"), Cliente = c.AyN, Mail = c.mail, Telefono = c.CodyNro).ToList
    End Sub

End Class
