' Builds an inventory-error report whose error columns are created at run time instead of in the
' designer. CargarDatos fills the header texts, sets the report's DataSource from the shared
' ClsControlInventario instance and then calls CrearControles. CrearControles reads the error
' catalog from that same instance and groups it by tipo. For each error it adds a header caption,
' a detail cell and a footer sum at a running horizontal offset. It then moves the notification
' columns past the last generated column.
Imports modEntities
Imports modFunciones
Imports Telerik.Reporting.Drawing

Partial Public Class rptErroresInventario
    ''' <summary>
    ''' Shared by CargarDatos and CrearControles, so the lists used to build columns come from the
    ''' instance that produced the DataSource.
    ''' </summary>
    Private Cls As New ClsControlInventario
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal clsVarSes As ClsVariablesSesion)
        InitializeComponent()
        ' Replaces the process-wide session instance, so the logo, branch and print time read
        ' later come from the caller's session.
        ClsVariablesSesion.Instancia = clsVarSes
    End Sub
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, Optional ByVal usuarioDiferencia As usuario = Nothing)
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbNewLine
        If Not usuarioDiferencia Is Nothing Then
            txtFechas.Value &= "Responsable Error: " & usuarioDiferencia.AyN
        End If
        With ClsVariablesSesion.Instancia.FechaHora
            txtImpresion.Value = "Impresión: " & .ToShortDateString & " " & .ToShortTimeString
        End With
        ' Stays 0 when no responsible user is given, and that value is passed as the user filter.
        Dim id As Integer = 0
        If Not usuarioDiferencia Is Nothing Then
            id = usuarioDiferencia.id
        End If
        ' The detail expressions built later refer to v_total_ fields by name, so they must match
        ' fields in this source.
        DataSource = Cls.ControlInventarioSource(desde, hasta, id)
        CrearControles()
    End Sub
    Private Sub CrearControles()
        ' X is the running left edge. It starts right of the date column and advances by one error
        ' column width per error.
        Dim X As Unit = txtFecha.Right
        ' Group By yields one non-empty group per distinct tipo in first-seen order, so First
        ' always returns an element.
        For Each itm As IEnumerable(Of error_stock) In (From es As error_stock In Cls.lstErrorStock Group es By es.tipo Into Group Select Group).ToList
            Dim tipo As New Telerik.Reporting.TextBox
            ' Spaces, dots, parentheses, slashes and hyphens are stripped to form the control
            ' name, so "Falta (A/B)" becomes "txtTFaltaAB".
            tipo.Name = "txtT" & itm.First.tipo.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", "")
            tipo.Value = itm.First.tipo
            With tipo.Style
                .VerticalAlign = txtTipo.Style.VerticalAlign
                .TextAlign = txtTipo.Style.TextAlign
                tipo.Angle = txtTipo.Angle
                tipo.Multiline = txtTipo.Multiline
                tipo.CanGrow = txtTipo.CanGrow
                .BorderStyle.Default = txtTipo.Style.BorderStyle.Default
                .BorderColor.Default = txtTipo.Style.BorderColor.Default
                .BorderWidth.Default = txtTipo.Style.BorderWidth.Default
                .Font.Name = txtTipo.Style.Font.Name
                .Font.Bold = txtTipo.Style.Font.Bold
                .Font.Size = txtTipo.Style.Font.Size
            End With
            With tipo
                ' Only the template's size is copied here; the width is replaced after the group's
                ' columns are laid out.
                .Size = txtTipo.Size
                .Top = txtTipo.Top
                .Left = X
            End With
            Me.pageHeaderSection1.Items.Add(tipo)
            For Each err As error_stock In itm.ToList
                Dim errP As New Telerik.Reporting.TextBox
                ' Prefixing the id keeps names distinct when two errors share a description.
                errP.Name = "txtE" & err.id.ToString.Trim & err.descripcion.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", "")
                errP.Value = err.descripcion
                With errP.Style
                    .VerticalAlign = txtError.Style.VerticalAlign
                    .TextAlign = txtError.Style.TextAlign
                    errP.Angle = txtError.Angle
                    errP.Multiline = txtError.Multiline
                    errP.CanGrow = txtError.CanGrow
                    .BorderStyle.Default = txtError.Style.BorderStyle.Default
                    .BorderColor.Default = txtError.Style.BorderColor.Default
                    .BorderWidth.Default = txtError.Style.BorderWidth.Default
                    .Font.Name = txtError.Style.Font.Name
                    .Font.Bold = txtError.Style.Font.Bold
                    .Font.Size = txtError.Style.Font.Size
                End With
                With errP
                    .Size = txtError.Size
                    .Top = txtError.Top
                    .Left = X
                End With
                Me.pageHeaderSection1.Items.Add(errP)
                Dim err_F As New Telerik.Reporting.TextBox
                err_F.Name = "txtE_" & err.id.ToString.Trim & err.descripcion.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", "")
                With err_F
                    ' The field name is id plus cleaned description: id 7 "Dif. stock" gives
                    ' "=v_total_7Difstock". The footer Sum below uses the same field name.
                    err_F.Value = "=v_total_" & err.id.ToString.Trim & err.descripcion.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", "")
                    .Style.TextAlign = txt_Fecha.Style.TextAlign
                    .Style.BorderStyle.Default = txt_Fecha.Style.BorderStyle.Default
                    .Style.BorderColor.Default = txt_Fecha.Style.BorderColor.Default
                    .Style.BorderWidth.Default = txt_Fecha.Style.BorderWidth.Default
                    .Style.Font.Size = txt_Fecha.Style.Font.Size
                    .Width = txtError.Width
                    .Height = txt_Fecha.Height
                    .Top = txt_Fecha.Top
                    .Left = X
                End With
                Me.detail.Items.Add(err_F)
                Dim err_T As New Telerik.Reporting.TextBox
                err_T.Name = "txtE_Sum_" & err.descripcion.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", "")
                With err_T
                    err_T.Value = "=Sum(v_total_" & err.id.ToString.Trim & err.descripcion.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", "") & ")"
                    .Style.TextAlign = txtTotal.Style.TextAlign
                    .Style.BorderStyle.Default = txtTotal.Style.BorderStyle.Default
                    .Style.BorderColor.Default = txtTotal.Style.BorderColor.Default
                    .Style.BorderWidth.Default = txtTotal.Style.BorderWidth.Default
                    .Style.Font.Size = txtTotal.Style.Font.Size
                    .Style.Font.Bold = txtTotal.Style.Font.Bold
                    .Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
                    .Width = txtError.Width
                    .Height = txtTotal.Height
                    .Top = txtTotal.Top
                    .Left = X
                    ' Only the footer cell advances X, so header, detail and footer cells of one
                    ' error share the same Left and width.
                    X = .Right
                End With
                Me.ReportFooterSection1.Items.Add(err_T)
            Next
            ' Stretches the group caption across all its error columns. With Left 5cm and three
            ' 2cm columns, X ends at 11cm and the width is 6cm.
            tipo.Width = X - tipo.Left
        Next
        ' With no errors, X is still txtFecha.Right and the notification columns sit directly
        ' after the date column.
        txtFechaNotif.Left = X
        txt_FechaNotif.Left = X
        txtTotFechaNotif.Left = X
        txtNotif.Left = txtFechaNotif.Right
        txt_Notif.Left = txtFechaNotif.Right
        txtTotNotif.Left = txtFechaNotif.Right
        ' The footer shows the number of rows in the difference list, not a sum of a field.
        txtTotFechaNotif.Value = Cls.lstControlInventarioDiferencia.Count
    End Sub

End Class
