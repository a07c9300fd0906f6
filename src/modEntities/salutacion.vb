Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>A greeting campaign (table salutacion): birthdays or wedding anniversaries; its lines are built by the report.</summary>
    Public Class salutacion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property tipo As String = ""
        Public Property texto As String = ""

        Private _lst_SalutacionLinea As List(Of salutacion_linea)
        ''' <summary>The greeting lines built for it; an empty list after it is set to Nothing.</summary>
        Public Property lst_SalutacionLinea As List(Of salutacion_linea)
            Get
                If _lst_SalutacionLinea Is Nothing Then _lst_SalutacionLinea = New List(Of salutacion_linea)
                Return _lst_SalutacionLinea
            End Get
            Set(value As List(Of salutacion_linea))
                _lst_SalutacionLinea = value
            End Set
        End Property

        Public Shared Function FillList(ByVal Conn As MySqlConnection) As List(Of salutacion)
            Return Consultar(Of salutacion)(Conn, "SELECT * FROM salutacion ORDER BY id")
        End Function

    End Class

End Namespace
