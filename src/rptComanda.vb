' Fills the order report from an invoice, which must come after the constructor's
' InitializeComponent has created the text boxes, and binds the line table.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports p = modEntities.factura

Partial Public Class rptComanda
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        Me.Name = "Comanda"
    End Sub

    Public Sub CargarDatos(Factura As modEntities.factura)
        Me.DataSource = Factura
        With Factura
            If Not String.IsNullOrWhiteSpace(.ticket_proforma) Then
                ' ticket_proforma is read as "<prefix> <number>": "L 123" gives en "L" and nro
                ' "123".
                Dim pos = .ticket_proforma.IndexOf(" ")
                Dim en = .ticket_proforma.Substring(0, pos)

                Dim nro = .ticket_proforma.Substring(pos + 1)
                ' Any prefix other than L, R or E leaves the title as designed.
                Select Case en.Trim().ToUpper()
                    Case "L" : Me.txtTitulo.Value = "Comanda LOCAL"
                    Case "R" : Me.txtTitulo.Value = "Comanda RESERVA"
                    Case "E" : Me.txtTitulo.Value = "Comanda ENVIO"

                End Select
                txtNro.Value = nro
            End If

            Me.txtFecha.Value = String.Format("Tomado: {0}", Format(.Proceso.fechahora, "dd/MM/yyyy"))
            Me.txtHora.Value = Format(.Proceso.fechahora, "HH:mm")
            txtUsu.Value = .Usuario.usuario

            ' Trim drops the joining space when the phone or the name is empty.
            txtCliente.Value = (.Cliente.v_FirstTelefonoPredeterminado & " " & .Cliente.ApeyNom).Trim

            ' The first characteristic whose trimmed, uppercased tipo matches supplies the footer;
            ' with none, it is blank.
            Dim pie = modEntities.ClsEnumerados.Instancia.lstCaracteristica.Find(Function(x) x.tipo.Trim().ToUpper() = "FACTURA CLIENTE.PIE")
            If pie IsNot Nothing Then
                Me.txtPie.Value = pie.vDetalleAdic
            Else
                Me.txtPie.Value = ""
            End If

            ctbLineas.DataSource = .getSourceLineas()
        End With

        ' The session's time and user are used, not the invoice's, so this records when and by
        ' whom the page was printed.
        Me.tbxImpresion.Value = String.Format("Impreso: {0} - {1}",
                                              modEntities.ClsVariablesSesion.Instancia.FechaHora.ToString("g"),
                                              modEntities.ClsVariablesSesion.Instancia.Usuario.usuario)

    End Sub

End Class
