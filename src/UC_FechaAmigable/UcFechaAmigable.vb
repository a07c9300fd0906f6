Namespace Global.UC_FechaAmigable

    ''' <summary>
    ''' A friendly date filter: a combo of named ranges (Hoy, Ayer, Esta semana, ...) that fills the
    ''' Desde and Hasta pickers; editing a picker, or choosing "Personalizar", leaves a custom range.
    ''' </summary>
    Public Class UcFechaAmigable
        Inherits UserControl

        ''' <summary>
        ''' Listed last in the combo. Choosing it falls to Case Else in Combo_SelectedIndexChanged,
        ''' so the pickers keep their current values.
        ''' </summary>
        Private Const PERSONALIZAR As String = "Personalizar"

        Public ReadOnly Property Combo As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Size = New Size(104, 20)}
        Private WithEvents dtpDesde As New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Width = 130}
        Private WithEvents dtpHasta As New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Width = 130}
        ''' <summary>
        ''' True only while Combo_SelectedIndexChanged writes both pickers, so their ValueChanged
        ''' events do not switch the combo to PERSONALIZAR.
        ''' </summary>
        Private _Cargando As Boolean

        Public Sub New()
            Combo.Items.AddRange(New Object() {"Hoy", "Ayer", "Esta semana", "Semana pasada", "Este mes", "Mes pasado", "Este año", "Año pasado", PERSONALIZAR})
            ' Wired before SetDefecto below, so selecting the default range fills the pickers at
            ' once.
            AddHandler Combo.SelectedIndexChanged, AddressOf Combo_SelectedIndexChanged
            Controls.AddRange(New Control() {Combo, dtpDesde, dtpHasta})
            AutoSize = True
            AutoSizeMode = AutoSizeMode.GrowAndShrink
            setOrientacion(False)
            SetDefecto("Hoy")
        End Sub

        ''' <summary>The start of the range, at 00:00 for a named range.</summary>
        Public ReadOnly Property FechaDesde As Date
            Get
                Return dtpDesde.Value
            End Get
        End Property

        ''' <summary>The end of the range, at 23:59:59 for a named range.</summary>
        Public ReadOnly Property FechaHasta As Date
            Get
                Return dtpHasta.Value
            End Get
        End Property

        ''' <summary>Vertical puts the combo and the two pickers one under the other; else side by side.</summary>
        Public Sub setOrientacion(ByVal vertical As Boolean)
            Combo.Location = New Point(0, 0)
            If vertical Then
                dtpDesde.Location = New Point(0, 25)
                dtpHasta.Location = New Point(0, 50)
            Else
                ' The offsets follow each control's Right edge, so widths must already be set when
                ' this runs; vertical mode uses fixed 25-pixel steps instead.
                dtpDesde.Location = New Point(Combo.Right + 5, 0)
                dtpHasta.Location = New Point(dtpDesde.Right + 5, 0)
            End If
        End Sub

        ''' <summary>Selects the named range, such as "Hoy".</summary>
        Public Sub SetDefecto(ByVal rango As String)
            ' FindStringExact returns -1 for a name that is not in the list, and then the current
            ' selection is left as it was.
            Dim i = Combo.FindStringExact(rango)
            If i >= 0 Then Combo.SelectedIndex = i
        End Sub

        Public Sub setFormat(ByVal formato As DateTimePickerFormat, ByVal formatoPersonalizado As String)
            ' CustomFormat only takes effect when formato is DateTimePickerFormat.Custom.
            For Each dtp In {dtpDesde, dtpHasta}
                dtp.Format = formato
                dtp.CustomFormat = formatoPersonalizado
            Next
        End Sub

        Private Sub Combo_SelectedIndexChanged(sender As Object, e As EventArgs)
            Dim hoy = Date.Today
            ' DayOfWeek counts Sunday as 0, so (d + 6) Mod 7 is the number of days since Monday:
            ' Wednesday (3) gives 2 and Sunday (0) gives 6. Weeks therefore run Monday to Sunday.
            Dim lunes = hoy.AddDays(-((hoy.DayOfWeek + 6) Mod 7))
            Dim mes = New Date(hoy.Year, hoy.Month, 1)
            Dim anio = New Date(hoy.Year, 1, 1)
            Dim desde, hasta As Date
            Select Case Combo.Text
                Case "Hoy" : desde = hoy : hasta = hoy
                Case "Ayer" : desde = hoy.AddDays(-1) : hasta = desde
                Case "Esta semana" : desde = lunes : hasta = lunes.AddDays(6)
                Case "Semana pasada" : desde = lunes.AddDays(-7) : hasta = lunes.AddDays(-1)
                Case "Este mes" : desde = mes : hasta = mes.AddMonths(1).AddDays(-1)
                ' mes.AddMonths(-1) rolls back across the year, so in January this gives the first
                ' of December of the year before, and mes.AddDays(-1) gives the last day of that
                ' December.
                Case "Mes pasado" : desde = mes.AddMonths(-1) : hasta = mes.AddDays(-1)
                Case "Este año" : desde = anio : hasta = anio.AddYears(1).AddDays(-1)
                Case "Año pasado" : desde = anio.AddYears(-1) : hasta = anio.AddDays(-1)
                ' Personalizar, or any unmatched text, returns before the flag is set and leaves
                ' the pickers untouched.
                Case Else : Return
            End Select
            _Cargando = True
            dtpDesde.Value = desde
            ' Moves hasta to the last second of its day. For Hoy, today plus one day minus one
            ' second is today at 23:59:59, so the range covers the whole day.
            dtpHasta.Value = hasta.AddDays(1).AddSeconds(-1)
            _Cargando = False
        End Sub

        Private Sub dtp_ValueChanged(sender As Object, e As EventArgs) Handles dtpDesde.ValueChanged, dtpHasta.ValueChanged
            ' A manual edit selects Personalizar, whose SelectedIndexChanged returns early, so the
            ' edited value stays.
            If Not _Cargando Then SetDefecto(PERSONALIZAR)
        End Sub

    End Class

End Namespace
