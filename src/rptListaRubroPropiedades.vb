' Fills a Telerik report that lists categories with their properties and property values, and adds
' the branch logo and print time from the shared session object. The caller must build the report
' and then call CargarDatos before rendering.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFunciones
Imports System.Linq
Imports System.Windows.Forms
Partial Public Class rptListaRubroPropiedades
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub


    Public Sub New(ByVal clsVarSes As ClsVariablesSesion)
        Me.InitializeComponent()
        ' Replaces the shared session instance, so CargarDatos reads this caller's branch and
        ' time.
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub


    Public Sub CargarDatos()
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        With ClsVariablesSesion.Instancia.FechaHora
            txtImpresion.Value = String.Concat("Impresión: ", .ToShortDateString, " ", .ToShortTimeString)
        End With
        Dim cCat As New ClsProducto
        If cCat.TreeRubros(False).Count > 0 And ClsEnumerados.Instancia.lst_Propiedad.Count > 0 Then
            ' The inner joins drop categories without properties and properties without values,
            ' which leaves one row per value.
            Dim res = From r In cCat.TreeRubros(False)
                      Join m In ClsEnumerados.Instancia.lst_Propiedad
                      On r.id Equals m.rubro_id
                      Join pv In ClsEnumerados.Instancia.lst_PropiedadValor
                      On m.id Equals pv.propiedad_id
                      Select New With {r.DescripcionModif, m.nombre,
                                       m.rubro_id, pv.propiedad_id, pv.NomCod}

            Me.DataSource = res.ToList
        Else
            ' This runs when either list is empty, and DataSource stays unset.
            MessageBox.Show("No se han encontrado rubros y propiedades")
        End If

    End Sub

End Class
