' Builds the tax summary rows for the ctbImpuestos table whenever it binds its data. VAT-credit
' amounts come from the invoice lines in lstFL and from the invoice-level taxes in lstFI. Both are
' kept only for invoices in lstF that pass the branch and type report parameters, and each row is
' tagged with its cost centre. Option Compare Text makes the string "=" tests below
' case-insensitive.
Option Compare Text
Imports modEntities
Imports System.Data
Imports MySql.Data.MySqlClient
Partial Public Class rptFacturasCompra
    Inherits Telerik.Reporting.Report

    Private Class Cadena
        Property id As String
        Property valor As String

        Public Sub New(ByVal unId As String, ByVal unValor As String)
            Me.id = unId
            Me.valor = unValor
        End Sub

    End Class

    Private Sub ctbImpuestos_ItemDataBinding(sender As Object, e As EventArgs) Handles ctbImpuestos.ItemDataBinding
        ' Cost centres are loaded in one call, only for the distinct non-zero entidad_id values of
        ' the lines.
        Dim lstCC As List(Of centro_costo) = centro_costo.FillListByIds(lstFL.FindAll(Function(x) x.entidad_id > 0).Select(Function(x) x.entidad_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
        ' Only taxes that are both IVA and CREDITO are kept, so a line whose iva rate matches none
        ' of them drops out of lst1.
        Dim lstCTA As List(Of impuesto) = ClsEnumerados.Instancia.lst_impuesto.FindAll(Function(x) x.grupo = "IVA" AndAlso x.tipo = "CREDITO")

        'IVA DE FACTURA LINEA
        Dim lst1 = (From fl In lstFL
                    Join f In lstF On fl.factura_id Equals f.id
                    Where IncluyeSucursal(sender, f) And IncluyeTipo(sender, f)
                    Join i In lstCTA On fl.iva Equals i.valor
                    Group Join auxCC In lstCC On fl.entidad_id Equals auxCC.entidad_id Into tmpCC = Group
                    From cc In tmpCC.DefaultIfEmpty(New centro_costo)
                    Select cuenta_id = i.cuenta_id, v_cuenta = i.v_cuenta, importe = fl.v_montoIvaPeso, vEntidad = If(cc.entidad_id = 0, "(SIN CENTRO DE COSTOS)", cc.vEntidad), entidad_id = cc.entidad_id).ToList

        'IVA DE FACTURA IMPUESTO
        Dim lst2 = (From fi In (From i In lstFI Select i, entidad_id = getEntidadId_Impuesto(i.factura_id))
                    Join f In lstF On fi.i.factura_id Equals f.id
                    Where IncluyeSucursal(sender, f) And IncluyeTipo(sender, f)
                    Group Join auxCC In lstCC On fi.entidad_id Equals auxCC.entidad_id Into tmpCC = Group
                    From cc In tmpCC.DefaultIfEmpty(New centro_costo)
                    Select cuenta_id = fi.i.Impuesto.cuenta_id, v_cuenta = fi.i.Impuesto.v_cuenta, importe = fi.i.importe, vEntidad = If(cc.entidad_id = 0, "(SIN CENTRO DE COSTOS)", cc.vEntidad), entidad_id = cc.entidad_id).ToList

        'ACUMULA LOS DATOS
        lst1.AddRange(lst2)
        ' Both queries select the same property names and types in the same order, so they share
        ' one anonymous type and AddRange is allowed.
        ctbImpuestos.DataSource = lst1 'ASIGNA LOS DATOS AL CONTROL
    End Sub


    ''' <summary>
    ''' Returns an entity only if every line of the invoice has the same one; for example, lines
    ''' with 5 and 5 give 5, lines with 5 and 7 give 0, and no lines give 0.
    ''' </summary>
    Private Function getEntidadId_Impuesto(ByVal factura_id As Integer) As Integer
        Dim lst_entidadId As List(Of Integer) = lstFL.FindAll(Function(x) x.factura_id = factura_id).Select(Function(x) x.entidad_id).Distinct.ToList
        If lst_entidadId.Count = 1 Then
            Return lst_entidadId.First
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' parSuc is multi-valued, and each value is converted to Int32 before comparing; an empty
    ''' selection excludes every invoice.
    ''' </summary>
    Private Function IncluyeSucursal(sender As Object, fac As factura) As Boolean
        Dim tbl As Telerik.Reporting.Processing.Table = sender
        For Each valor As Object In CType(tbl.Report.Parameters("parSuc").Value, System.Collections.IEnumerable)
            If Convert.ToInt32(valor) = fac.sucursal_id Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' An invoice is included when any of its lines has a selected type, with PRODUCTO matching the
    ''' service type MERCADERIA.
    ''' </summary>
    Private Function IncluyeTipo(sender As Object, fac As factura) As Boolean
        Dim tbl As Telerik.Reporting.Processing.Table = sender
        Dim lstTipo As Object() = tbl.Report.Parameters("parTipo").Value
        Dim GASTO As Boolean = lstTipo.Contains("GASTO")
        Dim SERVICIO As Boolean = lstTipo.Contains("SERVICIO")
        Dim PRODUCTO As Boolean = lstTipo.Contains("PRODUCTO")
        Return fac.lst_FacturaLinea.Exists(Function(x) _
                                 (GASTO AndAlso x.Servicio.tipo.ToUpper = "GASTO") _
                            OrElse (SERVICIO AndAlso x.Servicio.tipo.ToUpper = "SERVICIO") _
                            OrElse (PRODUCTO AndAlso x.Servicio.tipo.ToUpper = "MERCADERIA"))
    End Function

End Class
