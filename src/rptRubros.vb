Imports modEntities

''' <summary>Listado de Rubros: the category tree, each category after its parent with its path ("Almacen -> Bebidas").</summary>
Public Class rptRubros
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Listado de Rubros")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos()
        txtFechas.Value = "Impresión: " & ClsVariablesSesion.Instancia.FechaHora.ToString("g")
        tblDatos.DataSource = New ClsProducto().TreeRubros(False).Select(Function(r) New With {.id = r.id, .Rubro = r.DescripcionModif}).ToList
    End Sub

End Class
