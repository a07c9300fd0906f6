' Small helper classes nested in the report form supply predicates and selectors for LINQ queries
' and list searches that fill report filters and a ranking grid. Each filter class keeps public
' fields (a branch id, a user id or a list) that the caller sets before passing one of its methods
' as a delegate, and the method compares each item against those fields. FuncionesConsulta pairs
' deposit rows with user-branch rows in anonymous objects and reads them back through late
' binding. CalculoDevolucion loads invoice summaries for the form's date range, derives net sales,
' the credit-note percentage and the average ticket, and binds the sorted rows to the form's
' export grid.
Imports System.Data.SqlTypes
Imports System.Linq
Imports MySql.Data.MySqlClient
Imports System
Imports modEntities.ClasesSinMapeo
Imports modWebServices
Imports modFunciones.FuncUtiles
Imports modPermisos
Imports modEntities.ClsVariablesSesion
Imports modEntidad.FuncEntidad
Imports modEntities.Funciones
Imports cl = modReportes.My.Resources.FrmReportesGeneral
Imports modEntities
Imports modFunciones
Imports modRecursos
Imports Telerik
Imports Telerik.WinControls.Data
Imports Telerik.WinControls.UI
Partial Public Class FrmReportes
    Inherits Form

    Partial Friend NotInheritable Class FuncionesConsulta
        ''' <summary>
        ''' Follows the deposit through Entidad to Usuario, so a deposit missing either link throws
        ''' NullReferenceException.
        ''' </summary>
        Friend Function IdUsuarioDeposito(v As modEntities.deposito_entidad) As Integer
            Return v.Entidad.Usuario.id
        End Function
        Friend Function IdUsuarioSucursal(us As modEntities.usuario_sucursal) As Integer
            Return us.usuario_id
        End Function
        ''' <summary>
        ''' The anonymous members take the parameter names v and us, and UsuarioUnidoActivo and
        ''' UsuarioUnido read a.v by late binding, so renaming v breaks those two only at run time.
        ''' </summary>
        Friend Function UnirDepositoYUsuarioSucursal(v As modEntities.deposito_entidad, us As modEntities.usuario_sucursal) As Object
            Return New With {v, us}
        End Function
        ''' <summary>
        ''' Expects the pair built by UnirDepositoYUsuarioSucursal, and any object without a member
        ''' v fails only when this runs.
        ''' </summary>
        Friend Function UsuarioUnidoActivo(a As Object) As Boolean
            Return a.v.Entidad.Usuario.activo
        End Function
        Friend Function UsuarioUnido(a As Object) As modEntities.usuario
            Return a.v.Entidad.Usuario
        End Function
        Friend Function UsuarioDepositoActivo(v As modEntities.deposito_entidad) As Boolean
            Return v.Entidad.Usuario.activo
        End Function
        Friend Function UsuarioDeposito(v As modEntities.deposito_entidad) As modEntities.usuario
            Return v.Entidad.Usuario
        End Function
        ''' <summary>
        ''' A rubro whose parent id is 0 counts as top level.
        ''' </summary>
        Friend Function EsRubroRaiz(x As modEntities.rubro) As Boolean
            Return x.rubro_padre_id = 0
        End Function
        ''' <summary>
        ''' This is a direct cast, so an item of another type throws InvalidCastException instead of
        ''' returning Nothing.
        ''' </summary>
        Friend Function ComoDatoCadena(i As Object) As modFunciones.FuncUtiles.datoCadena
            Return CType(i, modFunciones.FuncUtiles.datoCadena)
        End Function
        Friend Function ComoCategoriaCliente(i As Object) As modEntities.cliente_categoria
            Return CType(i, modEntities.cliente_categoria)
        End Function
    End Class
    ''' <summary>
    ''' Set sucursalId before passing EsCajaVigenteDeSucursal as a predicate.
    ''' </summary>
    Friend NotInheritable Class FiltroCajas
        Public sucursalId As Integer
        Friend Function EsCajaVigenteDeSucursal(x As modEntities.caja) As Boolean
            ' Registers marked as deregistered are always excluded. A sucursalId of 0 matches any
            ' branch; otherwise only registers of that branch match.
            Return x.vDadaDeBaja = False AndAlso (sucursalId = 0 OrElse x.sucursal_id = sucursalId)
        End Function
    End Class
    ''' <summary>
    ''' EsUsuarioActivo passes only the single user whose id equals usuarioId, and only while that
    ''' user is active.
    ''' </summary>
    Friend NotInheritable Class FiltroUsuarioCombo
        Public usuarioId As Integer
        Friend Function EsUsuarioActivo(u As modEntities.usuario) As Boolean
            Return u.activo AndAlso u.id = usuarioId
        End Function
        ''' <summary>
        ''' Reads activity from the linked Usuario, which must not be Nothing.
        ''' </summary>
        Friend Function EsUsuarioSucursalActivo(u As modEntities.usuario_sucursal) As Boolean
            Return u.Usuario.activo AndAlso u.usuario_id = usuarioId
        End Function
    End Class
    ''' <summary>
    ''' Applies the same tests as FiltroUsuarioCombo.
    ''' </summary>
    Friend NotInheritable Class FiltroUsuarioRadCheck
        Public usuarioId As Integer
        Friend Function EsUsuarioActivo(u As modEntities.usuario) As Boolean
            Return u.activo AndAlso u.id = usuarioId
        End Function
        Friend Function EsUsuarioSucursalActivo(u As modEntities.usuario_sucursal) As Boolean
            Return u.Usuario.activo AndAlso u.usuario_id = usuarioId
        End Function
    End Class
    Friend NotInheritable Class FiltroVendedorRadCheck
        Public usuarioId As Integer
        Friend Function EsVendedorActivo(u As modEntities.usuario) As Boolean
            ' The role test is a case-insensitive substring match on vRoles, so any role text
            ' containing "vendedor" passes, and a vRoles of Nothing throws.
            Return u.activo AndAlso u.id = usuarioId AndAlso u.vRoles.ToUpper.Contains("VENDEDOR")
        End Function
        Friend Function EsVendedorSucursalActivo(u As modEntities.usuario_sucursal) As Boolean
            Return u.Usuario.activo AndAlso u.usuario_id = usuarioId AndAlso u.Usuario.vRoles.ToUpper.Contains("VENDEDOR")
        End Function
    End Class
    Friend NotInheritable Class ZonasPorVendedor
        Public lstIdsVendedor As System.Collections.Generic.List(Of Integer)
        ''' <summary>
        ''' Ignores the zone and returns the same shared list for every zone, which pairs each zone
        ''' with all ids in lstIdsVendedor.
        ''' </summary>
        Friend Function IdsVendedor(z As modEntities.zona) As IEnumerable(Of Integer)
            Return lstIdsVendedor
        End Function
    End Class
    Friend NotInheritable Class FiltroDepositosSucursal
        Public sucursalId As Integer
        Friend Function EsDepositoDeSucursal(dep As modEntities.deposito) As Boolean
            ' A deposit without a sector is excluded instead of throwing.
            Return dep.Sector IsNot Nothing AndAlso dep.Sector.sucursal_id = sucursalId
        End Function
    End Class
    Friend NotInheritable Class FiltroCategoriasCliente
        Public lstCategorias As System.Collections.Generic.List(Of modEntities.cliente_categoria)
        Friend Function EstaEnLista(c As modEntities.cliente_categoria) As Boolean
            ' List.Exists takes a one-argument predicate, so each call stores the category in a
            ' new BusquedaCategoria, and matching is by id, not by reference.
            Dim busqueda As New BusquedaCategoria
            busqueda.categoria = c
            Return lstCategorias.Exists(AddressOf busqueda.MismoId)
        End Function
    End Class
    Friend NotInheritable Class BusquedaCategoria
        Public categoria As modEntities.cliente_categoria
        Friend Function MismoId(x As modEntities.cliente_categoria) As Boolean
            Return x.id = categoria.id
        End Function
    End Class
    Friend NotInheritable Class CalculoDevolucion
        Public listado As System.Collections.Generic.List(Of rptRankingCliente.FacturaAuxiliar)
        Public formulario As FrmReportes

        ''' <summary>
        ''' Only the list is copied. formulario has to be assigned before Calcular runs, because
        ''' Calcular reads the date range from it.
        ''' </summary>
        Public Sub New(ByVal origen As CalculoDevolucion)
            ' When origen is Nothing, listado stays Nothing until Calcular assigns it.
            If origen IsNot Nothing Then
                Me.listado = origen.listado
            End If
        End Sub

        Friend Sub Calcular()
            listado = New List(Of rptRankingCliente.FacturaAuxiliar)
            Try
                ' Fills listado with the rows between formulario.fecha1 and formulario.fecha2. A
                ' load error reaches the caller, and nothing is bound.
                listado = rptRankingCliente.FacturaAuxiliar.FillListByDesdeHasta(
                    formulario.fecha1, formulario.fecha2, Instancia.getConn
               )
            Catch ex As System.Exception
                Throw ex
            End Try
            ' Total_Ventas adds totalFc and totalNC, so credit notes count as negative amounts,
            ' for example 1000 + (-150) = 850.
            Dim fechasCustoms = From fa In listado
                        Select New With {fa, .Total_Ventas = Math.Round(fa.totalFc + fa.totalNC, 2)}
            ' Porcentaje_NCD is -totalNC*100/totalFc rounded to 2 places, and it is 0 when the
            ' invoice total rounds to 0 or less, which avoids dividing by zero. For example, 1000
            ' and -150 give 15. Ticket_Promedio divides net sales by the invoice count, for
            ' example 850 / 4 = 212.5. Rows are sorted by the rounded invoice total, largest
            ' first.
            Dim fechasListasOrdenadas = (From fa In fechasCustoms
                    Select New With {
                        .Cliente = fa.fa.cliente, .Zona_Ruta = fa.fa.zona, .Vendedor = fa.fa.usuario, .Ultima_Compra = fa.fa.ultimaCompra.ToShortDateString,
                        .Cant_Fac = fa.fa.cantidadFactura, .Total_Facturas = Math.Round(fa.fa.totalFc, 2), .Cant_NC = fa.fa.cantidadNC, .Total_NC = Math.Round(fa.fa.totalNC, 2), .Total_Ventas = fa.Total_Ventas,
                        .Porcentaje_NCD = Math.Round(If(Math.Round(fa.fa.totalFc, 2) > 0D, (-1D * fa.fa.totalNC * 100D) / fa.fa.totalFc, 0D), 2),
                        .Ticket_Promedio = Math.Round(If(fa.fa.cantidadFactura > 0, fa.Total_Ventas / fa.fa.cantidadFactura, 0D), 2)
                    }).OrderByDescending(Function(a) a.Total_Facturas).ToList
            ' The grid receives the anonymous rows as they are, so renaming a property changes
            ' what the grid exposes.
            formulario.dgvExportarExcel.DataSource = fechasListasOrdenadas
        End Sub
    End Class
End Class
