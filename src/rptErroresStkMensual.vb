' Builds a Telerik report of stock-control errors for a date range, optionally narrowed to one
' group and one user responsible for the errors. CargarDatos fills the header text and sets the
' report's data source through the shared Cls instance, then calls CrearControles. CrearControles
' reads the lstErrorStock and lstControlDepositoDiferencia lists of that same instance and adds
' one column per error, with the errors grouped under their tipo. The fixed notification columns
' are then moved to sit after the last of the added columns.
Imports modEntities
Imports modFunciones
Public Class rptErroresStkMensual
    ''' <summary>
    ''' Shared by CargarDatos and CrearControles, so the column layout is built from the same object
    ''' that produced the data source.
    ''' </summary>
    Dim Cls As New ClsControlStock
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Stores the given session as the shared instance, and CargarDatos later reads the branch logo
    ''' and the print time from it.
    ''' </summary>
    Public Sub New(clsVarSes As modEntities.ClsVariablesSesion)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        modEntities.ClsVariablesSesion.Instancia = clsVarSes
    End Sub

    ''' <summary>
    ''' An omitted group or user becomes 0 in the call to ControlStockSource, and its header line is
    ''' left out.
    ''' </summary>
    Sub CargarDatos(desde As Date, hasta As Date, _
                    Optional ByVal grupoDep As modEntities.grupo_dep = Nothing, _
                    Optional ByVal usuarioDiferencia As usuario = Nothing)

        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        txtFechas.Value = "Desde: " & desde.ToShortDateString() & " Hasta: " & hasta.ToShortDateString() & vbNewLine

        If Not grupoDep Is Nothing Then
            txtFechas.Value &= grupoDep.descripcion & vbNewLine
        End If
        If Not usuarioDiferencia Is Nothing Then
            ' The user is cast to entidad to read AyN here and id below.
            txtFechas.Value &= "Responsable Error: " & CType(usuarioDiferencia, modEntities.entidad).AyN
        End If

        Dim FechaDeHoy As Date = ClsVariablesSesion.Instancia.FechaHora
        txtImpresion.Value = "Impresión: " & FechaDeHoy.ToShortDateString & " " & FechaDeHoy.ToShortTimeString

        Dim idGrupoDep As Integer = 0
        Dim idUsuarioDiferencia As Integer = 0
        If Not grupoDep Is Nothing Then idGrupoDep = grupoDep.id
        If Not usuarioDiferencia Is Nothing Then idUsuarioDiferencia = CType(usuarioDiferencia, modEntities.entidad).id

        ' This call must come before CrearControles, which reads lists of the same Cls instance.
        Me.DataSource = Cls.ControlStockSource(desde, hasta, idGrupoDep, idUsuarioDiferencia)

        CrearControles()

    End Sub
    Private Sub CrearControles()
        ' The added columns start at the right edge of the fixed date column, and x moves right as
        ' each one is placed.
        Dim x As Telerik.Reporting.Drawing.Unit = txtFecha.Right

        ' Each group holds the errors of one tipo, so its header box can span all of those errors'
        ' columns.
        For Each grupo In (From es In Cls.lstErrorStock Group By tipo = es.tipo Into Group Select Group).ToList
            Dim nuevoCtrl As New Telerik.Reporting.TextBox
            With nuevoCtrl
                ' Spaces, dots, parentheses, slashes and hyphens are stripped from tipo to build
                ' the control name.
                .Name = "txtT" & grupo.First.tipo.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", "")
                .Value = grupo.First.tipo
                .Style.VerticalAlign = txtTipo.Style.VerticalAlign
                .Style.TextAlign = txtTipo.Style.TextAlign
                .Angle = txtTipo.Angle
                .Multiline = txtTipo.Multiline
                .CanGrow = txtTipo.CanGrow
                .Style.BorderStyle.Default = txtTipo.Style.BorderStyle.Default
                .Style.BorderColor.Default = txtTipo.Style.BorderColor.Default
                .Style.BorderWidth.Default = txtTipo.Style.BorderWidth.Default
                .Style.Font.Name = txtTipo.Style.Font.Name
                .Style.Font.Bold = txtTipo.Style.Font.Bold
                .Style.Font.Size = txtTipo.Style.Font.Size
                .Size = txtTipo.Size
                .Top = txtTipo.Top
                .Left = x
            End With
            pageHeaderSection1.Items.Add(nuevoCtrl)

            For Each es In grupo.ToList
                Dim nuevoCtrl1 As New Telerik.Reporting.TextBox
                With nuevoCtrl1
                    ' The id is put before the cleaned description, so errors whose descriptions
                    ' clean to the same text still get different names, as long as their ids
                    ' differ.
                    .Name = "txtE" & es.id.ToString.Trim & es.descripcion.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", "")
                    .Value = es.descripcion
                    .Style.VerticalAlign = txtError.Style.VerticalAlign
                    .Style.TextAlign = txtError.Style.TextAlign
                    .Angle = txtError.Angle
                    .Multiline = txtError.Multiline
                    .CanGrow = txtError.CanGrow
                    .Style.BorderStyle.Default = txtError.Style.BorderStyle.Default
                    .Style.BorderColor.Default = txtError.Style.BorderColor.Default
                    .Style.BorderWidth.Default = txtError.Style.BorderWidth.Default
                    .Style.Font.Name = txtError.Style.Font.Name
                    .Style.Font.Bold = txtError.Style.Font.Bold
                    .Style.Font.Size = txtError.Style.Font.Size
                    .Size = txtError.Size
                    .Top = txtError.Top
                    .Left = x

                End With
                pageHeaderSection1.Items.Add(nuevoCtrl1)

                Dim nuevoCtrl2 As New Telerik.Reporting.TextBox
                With nuevoCtrl2
                    ' The txtE_ prefix keeps the detail box's name apart from the header box's
                    ' txtE name for the same error.
                    .Name = "txtE_" & es.id.ToString.Trim & es.descripcion.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", "")
                    ' Binds the detail cell to a field whose name is built the same way as the
                    ' control names, from v_total_, the id and the cleaned description.
                    .Value = "=v_total_" & es.id.ToString.Trim & es.descripcion.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", "")
                    .Style.TextAlign = txt_Fecha.Style.TextAlign
                    .Style.BorderStyle.Default = txt_Fecha.Style.BorderStyle.Default
                    .Style.BorderColor.Default = txt_Fecha.Style.BorderColor.Default
                    .Style.BorderWidth.Default = txt_Fecha.Style.BorderWidth.Default
                    .Style.Font.Size = txt_Fecha.Style.Font.Size
                    .Width = txtError.Width
                    .Height = txt_Fecha.Height
                    .Top = txt_Fecha.Top
                    .Left = x

                End With
                detail.Items.Add(nuevoCtrl2)

                Dim nuevoCtrl3 As New Telerik.Reporting.TextBox
                With nuevoCtrl3
                    .Name = "txtE_Sum_" & es.id.ToString.Trim & es.descripcion.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", "")
                    ' The footer sums that same field over all rows, so the expression text must
                    ' match the detail binding exactly.
                    .Value = "=Sum(v_total_" & es.id.ToString.Trim & es.descripcion.Replace(" ", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "").Replace("-", "") & ")"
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
                    .Left = x
                    ' Only the footer box moves x on, and it has txtError's width. For example,
                    ' with x at 3 and a width of 2, the columns for two errors start at 3 and 5,
                    ' and x ends at 7.
                    x = .Right
                End With
                ReportFooterSection1.Items.Add(nuevoCtrl3)
            Next

            ' Set after the inner loop so the tipo header spans all of its errors. In the example
            ' above, its width is 7 minus 3, which is 4.
            nuevoCtrl.Width = x - nuevoCtrl.Left
        Next

        ' Moves the notification date column to just after the last added column, in the header,
        ' detail and footer.
        txtFechaNotif.Left = x
        txt_FechaNotif.Left = x
        txtTotFechaNotif.Left = x

        ' The notification column starts at the right edge of the date column that was just moved.
        txtNotif.Left = txtFechaNotif.Right
        txt_Notif.Left = txtFechaNotif.Right
        txtTotNotif.Left = txtFechaNotif.Right

        ' The footer under the notification date shows how many entries
        ' lstControlDepositoDiferencia holds.
        txtTotFechaNotif.Value = Cls.lstControlDepositoDiferencia.Count

    End Sub

End Class
