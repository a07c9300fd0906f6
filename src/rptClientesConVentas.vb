' Builds a report of client invoices for a date range and the session's branch, loading data in
' CargarDatos and turning it into table rows when the report binds. CargarDatos fills the header
' texts and logo, then loads invoices, clients, phones, invoice lines, stock items and products
' into the fields in a chained order. The ItemDataBinding handler joins those lists into flat rows
' for ctbClientes, using getMails for each client's e-mail text. The shared session must be set
' before CargarDatos runs.
Imports System.Drawing.Printing
Imports modEntities
Imports modFunciones

Public Class rptClientesConVentas
    ''' <summary>
    ''' These lists start empty and are filled only by CargarDatos, so binding before it is called
    ''' yields no rows.
    ''' </summary>
    Dim lstEnt As New List(Of entidad)
    Dim lstTel As New List(Of telefono)
    Dim lstFacLin As New List(Of factura_linea)
    Dim lstProdStk As New List(Of producto_stk)
    Dim lstProd As New List(Of producto)
    Dim lstFac As New List(Of factura)

    Public Sub New()
        InitializeComponent()
    End Sub


    Public Sub New(ClsVarSess As ClsVariablesSesion)
        InitializeComponent()
        ' CargarDatos reads the branch logo, branch id and connection from this shared instance;
        ' the parameterless constructor leaves it as it was.
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub


    Public Sub CargarDatos(desde As Date, hasta As Date)
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString

        Dim fechaHora = ClsMain.FechaHora()
        txtImpresion.Value = "Impresión: " & fechaHora.ToShortDateString & " " & fechaHora.ToShortTimeString

        ' Each later load is keyed by ids from an earlier one: invoices give entity and invoice
        ' ids, lines give stock ids, and stock rows give product ids. The loads therefore can't be
        ' reordered.
        lstFac = factura.FillListByUltimaVentaCliente(desde, hasta, ClsVariablesSesion.Instancia.Sucursal.id, ClsVariablesSesion.Instancia.getConn)

        If lstFac.Count > 0 Then

            lstEnt = entidad.FillListByEntidadIds(
                            lstFac _
                            .Select(Function(f) f.entidad_id) _
                            .Distinct _
                            .ToList(), ClsVariablesSesion.Instancia.getConn)

            lstTel = telefono.FillListByEntidadIds(
                        lstFac _
                        .Select(Function(f) f.entidad_id) _
                        .Distinct _
                        .ToList(), ClsVariablesSesion.Instancia.getConn)

            lstFacLin = factura_linea.FillListByFacturaIDS(
                            lstFac _
                            .Select(Function(f) f.id) _
                            .Distinct _
                            .ToList(), ClsVariablesSesion.Instancia.getConn)

            lstProdStk = producto_stk.FillListByIds(
                           lstFacLin _
                            .Select(Function(fl) fl.producto_stk_id) _
                            .Distinct _
                            .ToList(), ClsVariablesSesion.Instancia.getConn)

            lstProd = producto.FillListByIds(lstProdStk _
                            .Select(Function(ps) ps.producto_id) _
                            .Distinct _
                            .ToList(), ClsVariablesSesion.Instancia.getConn)

            For Each ent In lstEnt

                ent.lst_Telefono = lstTel.FindAll(Function(x) x.entidad_id = ent.id).ToList
            Next

        Else
            ' With no invoices, the inner joins in the binding handler produce no rows, so only
            ' this notice is shown.
            MessageBox.Show("No se encontraron resultados", "Aviso")
        End If

    End Sub

    Private Sub rptSalutacion_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        ' Entity and line joins are inner joins, so an invoice with no matching entity or no lines
        ' adds nothing. Stock and product joins are left joins, which keep one row per line even
        ' when a lookup misses. For example, a line with no stock match gets a new producto_stk
        ' and then a new producto. If that producto's id is 0, the line's own description is used.
        ctbClientes.DataSource = (From f In lstFac
                                  Join ent In lstEnt
                    On f.entidad_id Equals ent.id
                                  Join fl In lstFacLin
                    On f.id Equals fl.factura_id
                                  Group Join ps In lstProdStk
                    On fl.producto_stk_id Equals ps.id
                    Into tmpPs = Group
                                  From gPs In tmpPs.DefaultIfEmpty(New producto_stk)
                                  Group Join p In lstProd
                    On gPs.producto_id Equals p.id
                    Into tmpP = Group
                                  From gP In tmpP.DefaultIfEmpty(New producto)
                                  Select f.sucursal_id, f.entidad_id, ent.AyN, ent.cuitOdni, ent.v_telefonos,
                                         fl.orden_id, fl.servicio_id, email = getMails(ent.Cliente), f.fecha, gPs.producto_id, gP.v_CodigoBarra, descripcion = If(gP.id = 0, fl.descripcion, gP.descripcion)).ToList
    End Sub


    ''' <summary>
    ''' Two distinct addresses become one string with a "; " and a line break between them. An empty
    ''' mail list returns "".
    ''' </summary>
    Private Function getMails(Cliente As cliente) As String
        If Cliente.lstMail.Count > 0 Then
            Return String.Join("; " & vbNewLine, Cliente.lstMail.Select(Function(m) m.v_email).Distinct().ToList())
        Else
            Return ""
        End If
    End Function
End Class
