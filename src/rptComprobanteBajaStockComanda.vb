' Fills a Telerik report for a stock write-off voucher taken from a factura: header text boxes, a
' product table bound to projected invoice lines, and quantity and money totals. The session
' constructor stores the shared ClsVariablesSesion instance, and CargarDatos reads that instance's
' FechaHora for the print stamp, so it must be set before loading.
Imports System.Drawing.Printing
Imports modEntities
Partial Public Class rptComprobanteBajaStockComanda
    Inherits Telerik.Reporting.Report

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Public Sub New(VariableSesion As ClsVariablesSesion)
        InitializeComponent()
        ClsVariablesSesion.Instancia = VariableSesion
    End Sub

    Public Sub CargarDatos(Fc As factura)
        ' A missing invoice is replaced by a new, empty factura rather than stopping here.
        If Fc Is Nothing Then
            Fc = New factura
        End If

        Dim cultureArg As New Globalization.CultureInfo("es-AR")
        Dim FechaHoraImpresion As DateTime = ClsVariablesSesion.Instancia.FechaHora

        Name = Fc.tipo_factura & " " & Fc.nro_factura
        txtTitulo.Value = Fc.tipo_factura
        txtRazonSocial.Value = Fc.Sucursal.v_EmpresaSucursal
        txtSucursal.Value = "Sucursal: " & Fc.v_SucursalNombreSimple
        txtNroComprobante.Value = Fc.nro_factura
        txtFecha.Value = CStr(Fc.fecha)
        txtEntidad.Value = Fc.Entidad.ApeyNom
        txtUsuario.Value = Fc.UsuarioNombre
        If Not String.IsNullOrWhiteSpace(Fc.observacion) Then
            txtObservacion.Value = "Motivo: " & Fc.observacion
        Else
            txtObservacion.Value = ""
        End If

        ' Lines are read late-bound through Object, and the anonymous fields become the columns of
        ' the table's data source.
        Dim LineasFact = (From l In Fc.getSourceLineas.Cast(Of Object).ToList Select cant = CType(l.cant, Decimal), producto = ArmarProducto(CStr(l.descripcion), CStr(l.cod_bar)), concepto = CType(l.vGastoTipo, String), subtotal = CType(l.v_Subtotal, Decimal)).ToList
        tblProductos.DataSource = LineasFact
        Dim TotalCant As Decimal = LineasFact.Sum(Function(x) x.cant)
        ' Subtotals 10.005 and 0 sum to 10.005, which rounds away from zero to 10.01.
        Dim Total As Decimal = Math.Round(LineasFact.Sum(Function(x) x.subtotal), 2, MidpointRounding.AwayFromZero)

        ' G29 drops trailing zeros, so 3.500 prints as 3.5.
        txtTotalProductos.Value = "Total de productos: " & TotalCant.ToString("G29")
        txtTotal.Value = "Total: " & Total.ToString("C2", cultureArg)
        txtImpresion.Value = "Impresión: " & FechaHoraImpresion.ToShortDateString & " " & FechaHoraImpresion.ToShortTimeString

    End Sub

    Private Function ArmarProducto(descripcion As String, codBar As String) As String
        ' A blank barcode leaves only the description. Otherwise vbCrLf puts the code on its own
        ' line.
        If String.IsNullOrWhiteSpace(codBar) Then
            Return descripcion
        Else
            Return descripcion & vbCrLf & "Cód.: " & codBar
        End If
    End Function

End Class
