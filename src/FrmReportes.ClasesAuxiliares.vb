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

    Partial Friend NotInheritable Class atk
        Friend Function pvg(v As modEntities.deposito_entidad) As Integer
            Return CType(v.Entidad.Usuario, modEntities.entidad).id
        End Function
        Friend Function pvh(us As modEntities.usuario_sucursal) As Integer
            Return us.usuario_id
        End Function
        Friend Function pvi(v As modEntities.deposito_entidad, us As modEntities.usuario_sucursal) As Object
            Return New With {v, us}
        End Function
        Friend Function pvj(a As Object) As Boolean
            Return a.v.Entidad.Usuario.activo
        End Function
        Friend Function pvk(a As Object) As modEntities.usuario
            Return a.v.Entidad.Usuario
        End Function
        Friend Function pvl(v As modEntities.deposito_entidad) As Boolean
            Return v.Entidad.Usuario.activo
        End Function
        Friend Function pvm(v As modEntities.deposito_entidad) As modEntities.usuario
            Return v.Entidad.Usuario
        End Function
        Friend Function pvn(x As modEntities.rubro) As Boolean
            Return x.rubro_padre_id = 0
        End Function
        Friend Function pvo(i As Object) As modFunciones.FuncUtiles.datoCadena
            Return CType(i, modFunciones.FuncUtiles.datoCadena)
        End Function
        Friend Function pvp(i As Object) As modEntities.cliente_categoria
            Return CType(i, modEntities.cliente_categoria)
        End Function
    End Class
    Friend NotInheritable Class atl
        Public pvt As Integer
        Friend Function pvu(x As modEntities.caja) As Boolean
            ' Registers marked as deregistered are always excluded. A pvt of 0 matches any branch;
            ' otherwise only registers of that branch match.
            Return x.vDadaDeBaja = False AndAlso (pvt = 0 OrElse x.sucursal_id = pvt)
        End Function
    End Class
    Friend NotInheritable Class atm
        Public pvv As Integer
        Friend Function pvw(u As modEntities.usuario) As Boolean
            Return u.activo AndAlso CType(u, modEntities.entidad).id = pvv
        End Function
        Friend Function pvx(u As modEntities.usuario_sucursal) As Boolean
            Return u.Usuario.activo AndAlso u.usuario_id = pvv
        End Function
    End Class
    Friend NotInheritable Class atn
        Public pvy As Integer
        Friend Function pvz(u As modEntities.usuario) As Boolean
            Return u.activo AndAlso CType(u, modEntities.entidad).id = pvy
        End Function
        Friend Function pwa(u As modEntities.usuario_sucursal) As Boolean
            Return u.Usuario.activo AndAlso u.usuario_id = pvy
        End Function
    End Class
    Friend NotInheritable Class ato
        Public pwb As Integer
        Friend Function pwc(u As modEntities.usuario) As Boolean
            ' The role check ignores case and accepts any role text that contains VENDEDOR.
            Return u.activo AndAlso CType(u, modEntities.entidad).id = pwb AndAlso u.vRoles.ToUpper.Contains("VENDEDOR")
        End Function
        Friend Function pwd(u As modEntities.usuario_sucursal) As Boolean
            Return u.Usuario.activo AndAlso u.usuario_id = pwb AndAlso u.Usuario.vRoles.ToUpper.Contains("VENDEDOR")
        End Function
    End Class
    Friend NotInheritable Class atp
        Public pwe As System.Collections.Generic.List(Of Integer)
        Friend Function pwf(z As modEntities.zona) As IEnumerable(Of Integer)
            Return pwe
        End Function
    End Class
    Friend NotInheritable Class atq
        Public pwg As Integer
        Friend Function pwh(dep As modEntities.deposito) As Boolean
            ' Deposits with no sector never match, so sucursal_id is never read from a missing
            ' sector.
            Return dep.Sector IsNot Nothing AndAlso dep.Sector.sucursal_id = pwg
        End Function
    End Class
    Friend NotInheritable Class atr
        Public pwi As System.Collections.Generic.List(Of modEntities.cliente_categoria)
        Friend Function pwj(c As modEntities.cliente_categoria) As Boolean
            Dim busqueda As New ats
            busqueda.pwk = c
            ' Categories are matched by id, not by reference, so a separately loaded copy of the
            ' same category still counts as present.
            Return pwi.Exists(AddressOf busqueda.pwl)
        End Function
    End Class
    Friend NotInheritable Class ats
        Public pwk As modEntities.cliente_categoria
        Friend Function pwl(x As modEntities.cliente_categoria) As Boolean
            Return x.id = pwk.id
        End Function
    End Class
    Friend NotInheritable Class att
        Public pwm As System.Collections.Generic.List(Of rptRankingCliente.FacturaAuxiliar)
        Public pwn As FrmReportes

        ''' <summary>
        ''' Only the list is copied. pwn has to be assigned before pwo runs, because pwo reads the
        ''' date range from it.
        ''' </summary>
        Public Sub New(ByVal arg0 As att)
            If arg0 IsNot Nothing Then
                Me.pwm = arg0.pwm
            End If
        End Sub

        Friend Sub pwo()
            ' The list is replaced with an empty one before loading, so a failed load leaves no
            ' rows from an earlier run.
            pwm = New List(Of rptRankingCliente.FacturaAuxiliar)
            Try
                Dim fd = pwn.fecha1, fh = pwn.fecha2
                pwm = rptRankingCliente.FacturaAuxiliar.FillListByDesdeHasta(
                    fd, fh, Instancia.getConn
               )
            Catch ex As System.Exception
                Throw ex
            End Try
            ' Credit-note totals are treated as negative amounts, so adding them to invoices gives
            ' net sales. For example, 1000 invoiced and -150 credited give 850.
            Dim fechasCustoms = From fa In pwm
                        Select New With {fa, .Total_Ventas = Math.Round(fa.totalFc + fa.totalNC, 2)}
            ' The credit share is -totalNC / totalFc as a percentage, so -150 against 1000 gives
            ' 15. It is 0 when the invoiced total rounds to 0 or less, which also avoids dividing
            ' by zero. The average ticket is net sales divided by the invoice count, so 850 / 4
            ' gives 212.5, and it is 0 when there are no invoices. Rows are ordered by invoiced
            ' total, not by net sales.
            Dim fechasListasOrdenadas = (From fa In fechasCustoms
                    Select New With {
                        .Cliente = fa.fa.cliente, .Zona_Ruta = fa.fa.zona, .Vendedor = fa.fa.usuario, .Ultima_Compra = fa.fa.ultimaCompra.ToShortDateString,
                        .Cant_Fac = fa.fa.cantidadFactura, .Total_Facturas = Math.Round(fa.fa.totalFc, 2), .Cant_NC = fa.fa.cantidadNC, .Total_NC = Math.Round(fa.fa.totalNC, 2), .Total_Ventas = fa.Total_Ventas,
                        .Porcentaje_NCD = Math.Round(If(Math.Round(fa.fa.totalFc, 2) > 0D, (-1D * fa.fa.totalNC * 100D) / fa.fa.totalFc, 0D), 2),
                        .Ticket_Promedio = Math.Round(If(fa.fa.cantidadFactura > 0, fa.Total_Ventas / fa.fa.cantidadFactura, 0D), 2)
                    }).OrderByDescending(Function(a) a.Total_Facturas).ToList
            pwn.dgvExportarExcel.DataSource = fechasListasOrdenadas
        End Sub
    End Class
End Class
