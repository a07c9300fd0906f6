' Flattens purchase invoices into one report row per invoice line, tax or currency entry whenever
' ctbFacturas binds data. The handler reads lists held by the class, projects the three detail
' kinds into one shared shape tagged FL, FI or FE, merges them, and joins the merged list back to
' each invoice with its process and entity. Option Compare Text makes the tipo and service-type
' string tests below case-insensitive.
Option Compare Text

Imports System.Data.Common
Imports System.Data.Odbc
Imports modEntities
Imports modFunciones.fn
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting

Partial Public Class rptFacturasCompra
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Replaces the DataSource on each binding, using whatever the class lists hold at that moment.
    ''' </summary>
    Private Sub ctbFacturas_ItemDataBinding(sender As Object, ev As EventArgs) Handles ctbFacturas.ItemDataBinding

        ' The cargo text is built from the gasto type if present, else from a service whose tipo
        ' is not MERCADERIA, else nothing, then cod_bar is appended. For example, gasto type
        ' "FLETE" with cod_bar "123" gives "FLETE 123", and a MERCADERIA service gives just "123".
        Dim flc = (From fl In lstFL Select New With {.factura_id = fl.factura_id,
                                                     .linea_id = fl.id,
                                                     .entidad_id = fl.entidad_id,
                                                     .tipo = "FL",
                                                     .cantidad = fl.cantidad,
                                                     .linea_sucursal_id = fl.sucursal_id,
                                                     .vLineaSuc = fl.Sucursal.nombre,
                                                     .vCod_Gasto = If(fl.gasto_tipo_id > 0, fl.vGastoTipo & " ", If(fl.servicio_id > 0 And fl.Servicio.tipo <> "MERCADERIA", fl.vServicio & " ", "")) & fl.cod_bar,
                                                     .descripcion = fl.descripcion,
                                                     .vCentroCostos = fl.vEntidad,
                                                     .iva = fl.iva,
                                                     .suntuario = fl.suntuario,
                                                     .v_Subtotal = fl.v_Subtotal}).ToList
        ' Tax rows reuse the line shape: linea_id carries impuesto_id, quantity is fixed at 1, iva
        ' and suntuario are zero and the amount is the tax importe.
        Dim fic = (From fil In lstFI Select New With {.factura_id = fil.factura_id,
                                                      .linea_id = fil.impuesto_id,
                                                      .entidad_id = 0,
                                                      .tipo = "FI",
                                                      .cantidad = 1D,
                                                      .linea_sucursal_id = 0,
                                                      .vLineaSuc = "",
                                                      .vCod_Gasto = "",
                                                      .descripcion = fil.Impuesto.v_nombre,
                                                      .vCentroCostos = "",
                                                      .iva = 0D,
                                                      .suntuario = 0D,
                                                      .v_Subtotal = fil.importe}).ToList()
        ' Currency rows carry moneda_id in linea_id, so linea_id is only unique within one tipo,
        ' and the amount is the peso value v_ImportePeso.
        Dim fec = (From fex In lstFE Select New With {.factura_id = fex.factura_id,
                                                      .linea_id = fex.moneda_id,
                                                      .entidad_id = 0,
                                                      .tipo = "FE",
                                                      .cantidad = 1D,
                                                      .linea_sucursal_id = 0,
                                                      .vLineaSuc = "",
                                                      .vCod_Gasto = "",
                                                      .descripcion = fex.Moneda.nombre,
                                                      .vCentroCostos = "",
                                                      .iva = 0D,
                                                      .suntuario = 0D,
                                                      .v_Subtotal = fex.v_ImportePeso}).ToList()

        ' Union only compiles because all three projections declare the same property names, order
        ' and types, which makes them one anonymous type. None of the properties is a Key, so
        ' equality is by reference and every row is kept.
        Dim lstMer = (flc.Union(fic).Union(fec)).ToList()

        ' Inner joins drop any invoice lacking a matching process, entity or merged line, and
        ' yield one row per merged line. For example, tipofactura is "FP" for an FL line on an
        ' unreconciled invoice without vRealAdic, "F" once conciliado, "P" for an FE line, and ""
        ' for a reconciled line when vRealAdic is set. When the entity has no proveedor record,
        ' Nothing is passed to fconf.GetString.
        ctbFacturas.DataSource = (From f In lstF
                                  Join p In lstP On f.proceso_id Equals p.id
                                  Join e In lstE On f.entidad_id Equals e.id
                                  Join fl In lstMer On f.id Equals fl.factura_id
                                  Select New With {.factura_id = fl.factura_id, .linea_id = fl.linea_id,
                                                 .sucursal_id = f.sucursal_id,
                                                 .tipofactura = If(f.vRealAdic, "", If(fl.tipo <> "FE", "F", "")) &
                                                                If(fl.tipo = "FE", "P", If(f.conciliado, "", "P")),
                                                 .fecha = f.fecha,
                                                 .fechahoraproceso = p.fechahora,
                                                 .numerocomprobante = f.v_PrefijoTipoNro,
                                                 .facturaazul = f.vMarcaAzul,
                                                 .proveedor = e.cuitOdni & " " & fconf.GetString(If(e.lst_Proveedor.Any, e.lst_Proveedor.First, Nothing), "Ver Proveedor", e.AyN),
                                                 .usuario = f.UsuarioNombre,
                                                 .total = f.v_TotalFactura,
                                                 .suc_comp_id = fl.linea_sucursal_id,
                                                 .suc_comp = fl.vLineaSuc,
                                                 .cantidad = fl.cantidad,
                                                 .cargo = fl.vCod_Gasto,
                                                 .desc = fl.descripcion,
                                                 .centro_costo = fl.vCentroCostos,
                                                 .iva = fl.iva,
                                                 .suntuario = fl.suntuario,
                                                 .monto = fl.v_Subtotal,
                                                 .es_linea = True}).ToList
    End Sub

End Class
