' Builds a banknote receipt report for the current branch. The second constructor publishes the
' given session object as the shared instance. CargarDatos fills the company header from that
' instance. It then picks banknotes and wording according to the process linked to the first
' movement, writes the amounts in words per currency, and binds the crosstab. getColumnaB and
' getFilaB read lstBilletes, so they give correct positions only after CargarDatos has filled it.
' Option Compare Text makes the "INGRESO"/"EGRESO" comparisons case-insensitive.
Option Compare Text

Imports modEntities
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing


Partial Public Class rptReciboBilletes
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal ClsVarSes As ClsVariablesSesion)
        InitializeComponent()

        ClsVariablesSesion.Instancia = ClsVarSes
    End Sub
    ''' <summary>
    ''' Stays empty when the movement list is empty or no process branch selects banknotes, which
    ''' hides the crosstab.
    ''' </summary>
    Dim lstBilletes As New List(Of billete)
    Public Sub CargarDatos(ByVal lstBilleteMovimiento As List(Of billete_movimiento))
        pblogo1.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        With ClsVariablesSesion.Instancia
            txtCUIT.Value = "C.U.I.T.:" + .Sucursal.Entidad.cuil + vbCrLf
            txtCUIT.Value += "Ing. Brutos Nro: " + .Empresa.ingreso_bruto + vbCrLf
            ' A 1/1/1900 start date is treated as unset and prints nothing after the label.
            txtCUIT.Value &= "Inicio Act: " & IIf(.Empresa.inicio_actividades = #1/01/1900#, "", .Empresa.inicio_actividades.ToShortDateString)


            txtDatos.Value = .Sucursal.Entidad.domicilio + " Tel.:" + .Sucursal.telefono + vbCrLf
            txtDatos.Value += .Sucursal.Entidad.Localidad.nombre + " - " + .Sucursal.Entidad.Localidad.Provincia.nombre

        End With


        ' With no movements only the header is filled and the detail text is left untouched.
        If lstBilleteMovimiento.Count > 0 Then

            ' Only the first movement's process and date decide the wording for the whole list.
            With lstBilleteMovimiento.First.Proceso
                txtFecha.Value = lstBilleteMovimiento.First.fechahora.ToShortDateString
                txtFirmaVend.Value = .v_usuarioAyN
                ' The ElseIf order sets precedence: the first process kind with a positive id
                ' wins, and a payment order takes every movement whatever its tipo.
                If .OrdenPago.id > 0 Then
                    lstBilletes = lstBilleteMovimiento.Select(Function(x) x.Billete).ToList
                    txtDetalle.Value = "Entregué a " + .OrdenPago.Proveedor.razon_social + " la suma de: "
                ElseIf .Factura.id > 0 Then
                    lstBilletes = lstBilleteMovimiento.FindAll(Function(x) x.tipo = "INGRESO").Select(Function(x) x.Billete).ToList
                    txtDetalle.Value = "Recibí de " + .Factura.Cliente.AyN + " la suma de: "
                ElseIf .Recibo.id > 0 Then
                    lstBilletes = lstBilleteMovimiento.FindAll(Function(x) x.tipo = "INGRESO").Select(Function(x) x.Billete).ToList
                    txtDetalle.Value = "Recibí de " + .Recibo.Cliente.AyN + " la suma de: "
                ElseIf .OperacionMoneda.id > 0 Then
                    ' When both kinds exist, outgoing banknotes are shown and incoming ones are
                    ' ignored.
                    If lstBilleteMovimiento.Exists(Function(x) x.tipo = "EGRESO") Then
                        lstBilletes = lstBilleteMovimiento.FindAll(Function(x) x.tipo = "EGRESO").Select(Function(x) x.Billete).ToList
                        txtDetalle.Value = "Entregué a " + .OperacionMoneda.Entidad.AyN + " la suma de: "
                    ElseIf lstBilleteMovimiento.Exists(Function(x) x.tipo = "INGRESO") Then
                        lstBilletes = lstBilleteMovimiento.FindAll(Function(x) x.tipo = "INGRESO").Select(Function(x) x.Billete).ToList
                        txtDetalle.Value = "Recibí de " + .OperacionMoneda.Entidad.AyN + " la suma de: "
                    End If
                ElseIf .BancoOperacion.id > 0 Then
                    If lstBilleteMovimiento.Exists(Function(x) x.tipo = "EGRESO") Then
                        lstBilletes = lstBilleteMovimiento.FindAll(Function(x) x.tipo = "EGRESO").Select(Function(x) x.Billete).ToList
                        txtDetalle.Value = "Entregué a " + .BancoOperacion.Banco_sucursal_cuenta_destino.Banco_sucursal.nombre + " la suma de: "
                    ElseIf lstBilleteMovimiento.Exists(Function(x) x.tipo = "INGRESO") Then
                        lstBilletes = lstBilleteMovimiento.FindAll(Function(x) x.tipo = "INGRESO").Select(Function(x) x.Billete).ToList
                        txtDetalle.Value = "Recibí de " + .BancoOperacion.Banco_sucursal_cuenta_origen.Banco_sucursal.nombre + " la suma de: "
                    End If
                End If

                ' Sums denominations per base currency, so two 100 notes and one 50 note of one
                ' currency print 250 in words once.
                For Each t In
                    (From b In lstBilletes
                    Group By id = b.Moneda.v_Base_o_Moneda.id Into a = Group _
                    Select vMoneda = a.First.Moneda.v_Base_o_Moneda.nombre, importe = a.Sum(Function(x) x.denominacion)).ToList
                    txtDetalle.Value += t.vMoneda + " " + modFunciones.FuncUtiles.Numero2Letras(t.importe) + ", "

                Next
                ' Replaces the trailing ", " with a period; with no banknotes it removes ": "
                ' instead, ending the text at "la suma de.".
                If txtDetalle.Value.Length > 1 Then
                    txtDetalle.Value = txtDetalle.Value.Remove(txtDetalle.Value.Length - 2) & "."
                End If
            End With

        End If

        If lstBilletes.Count > 0 Then
            ' Each row carries a grid position so the crosstab lays out each currency's notes four
            ' per row.
            ctbBilletes.DataSource =
                (From b In lstBilletes
                 Select b.id, b.nro_serie, b.denominacion, b.v_BaseOmonedaId, b.v_monedaBaseNombre, b.v_monedaBaseSimbolo, columna = getColumnaB(b), fila = getFilaB(b)).ToList
        Else

            ' Binding an empty list keeps the item valid while it is hidden.
            ctbBilletes.DataSource = New List(Of billete)
            ctbBilletes.Visible = False

        End If

    End Sub
    ''' <summary>
    ''' Uses the note's index among notes of the same currency, so index 5 gives column 1 and
    ''' getFilaB gives row 1.
    ''' </summary>
    Private Function getColumnaB(ByVal b As billete) As Integer
        Return lstBilletes.FindAll(Function(x) x.v_BaseOmonedaId = b.v_BaseOmonedaId).IndexOf(b) Mod 4
    End Function
    Private Function getFilaB(ByVal b As billete) As Integer
        Return lstBilletes.FindAll(Function(x) x.v_BaseOmonedaId = b.v_BaseOmonedaId).IndexOf(b) \ 4
    End Function
End Class
