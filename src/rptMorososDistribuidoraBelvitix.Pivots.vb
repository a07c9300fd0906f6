' Sets up the sorting and the row and column grouping expressions of a crosstab from the report's
' parameters, and drives a progress form shown while the report is prepared. When Crosstab1 binds,
' it sorts by the SortColumn parameter, ascending or descending according to Criterio, then by
' client. It then sets the row captions for the two groupings and calls ArmarPivot1y2 to place the
' leftover dimensions as pivot columns. The progress helpers share Frm, Pro and lbl, and only
' IniciarBarraDeProgresoProcesando creates the form, so it must run before the other three. Option
' Compare Text makes the string comparisons and Select Case matches below case-insensitive.
Option Compare Text

Imports System.Windows.Forms.DataVisualization.Charting
Imports modEntidad
Imports modEntities
Imports modEstilos
Imports modFiscal
Imports modFunciones
Imports modPermisos
Imports modRecursos
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptMorososDistribuidoraBelvitix
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds the progress form through FuncUtiles.FormularioProgreso, which fills Pro and lbl, and
    ''' uses a fixed four-step scale; the label starts at step 1 of 4 with 0%.
    ''' </summary>
    Private Sub IniciarBarraDeProgresoProcesando(maximoValor As Integer)
        Me.Frm = FuncUtiles.FormularioProgreso(Pro, lbl)
        Pro.Value = 0
        Pro.Maximum = 4
        lbl.Text = "Procesando (Paso " & 1 & " de " & 4 & " )... " & (Math.Round(Pro.Value * 100 / Pro.Maximum)).ToString & "%"
        Frm.Show()
        Frm.Refresh()
    End Sub

    ''' <summary>
    ''' Switches the already created form to a loading phase of maximoValor steps, so Frm must
    ''' already exist from IniciarBarraDeProgresoProcesando.
    ''' </summary>
    Private Sub IniciarBarraDeProgresoCargando(maximoValor As Integer)

        Pro.Value = 0
        Pro.Maximum = maximoValor
        lbl.Text = "Cargando... " & (Math.Round(Pro.Value * 100 / Pro.Maximum)).ToString & "%"
        Frm.Refresh()
    End Sub

    Private Sub IncrementarBarraDeProgresoProcesando(paso As Integer)
        ' Clamps at 4, the Maximum set for the processing phase, because a ProgressBar rejects
        ' values above its Maximum; for example, paso 5 shows a full bar.
        If paso >= 4 Then
            Pro.Value = 4
        Else
            Pro.Value = paso
        End If

        Pro.Refresh()
        lbl.Text = "Procesando(Paso " & paso & " de " & 4 & " ).. "
        Frm.Refresh()
    End Sub
    ''' <summary>
    ''' Advances the loading phase by one and shows the share done. For example, with Maximum 8,
    ''' Value going from 3 to 4 gives 4*100/8 = 50%. Callers must not step past Maximum, which the
    ''' ProgressBar would reject.
    ''' </summary>
    Private Sub IncrementarBarraDeProgresoProcesando()
        Pro.Value += 1
        Pro.Refresh()
        lbl.Text = "Cargando.. " & (Math.Round(Pro.Value * 100 / Pro.Maximum)).ToString & "%"
        Frm.Refresh()
    End Sub

    Private Sub Crosstab1_ItemDataBinding(sender As Object, e As System.EventArgs) Handles Crosstab1.ItemDataBinding

        ' Clearing first keeps sortings from piling up if the item binds more than once.
        Me.Crosstab1.Sortings.Clear()
        ' The SortColumn parameter becomes an expression once "=" is put in front of it, so it
        ' must hold a field or expression valid for the crosstab data. Criterio "2" means
        ' descending, and any other value means ascending.
        If ((Me.Crosstab1.Report.ReportParameters("Criterio").Value = "2")) Then
            Me.Crosstab1.Sortings.AddRange(New Sorting() {
                New Sorting(("=" & Me.Crosstab1.Report.ReportParameters("SortColumn").Value), SortDirection.Desc)
            })
        Else
            Me.Crosstab1.Sortings.AddRange(New Sorting() {
                New Sorting(("=" & Me.Crosstab1.Report.ReportParameters("SortColumn").Value), SortDirection.Asc)
            })
        End If

        ' Added after the primary sort, so the client name only breaks ties between rows with
        ' equal SortColumn values.
        Me.Crosstab1.Sortings.AddRange(New Sorting() {
                New Sorting(("=cliente"), SortDirection.Asc)
            })

        '-UNA VEZ DETERMINADA LAS AGRUPACIONES 
        'PIVOT 1
        '-AGRUPACION POR CONVENIO, FILA, COLUMNA=> LOCALIDAD, VENDEDOR 
        'PIVOT 2
        '-AGRUPACION POR VENDEDOR , FILA, COLUMNA = LOCALIDAD 
        '-AGRUPACION POR LOCALIDAD, FILA, COLUMNA = CONVENIO 
        Select Case Me.ReportParameters("Agrupacion1").Value
            ' Each case sets the caption of the first row grouping to a field value with its label
            ' in front; a value matching no case leaves the caption as it was.
            Case "idVendedor"
                txtPivot1Fila.Value = "=""Vendedor: "" + vendedor"
            Case "idLocalidad"
                txtPivot1Fila.Value = "=""Localidad: "" + localidad"
            Case "idConvenio"
                txtPivot1Fila.Value = "=""Convenio: "" + convenio"
            ' No grouping gives an empty caption.
            Case "idNinguna"
                txtPivot1Fila.Value = ""

        End Select

        Select Case Me.ReportParameters("Agrupacion2").Value
            Case "idVendedor"
                txtPivotFila2.Value = "=""Vendedor: "" + vendedor"
            Case "idLocalidad"
                txtPivotFila2.Value = "=""Localidad: "" + localidad"
            Case "idConvenio"
                txtPivotFila2.Value = "=""Convenio: "" + convenio"
            Case "idNinguna"
                txtPivotFila2.Value = ""
        End Select


        ' Runs after the row captions, so the column layout follows the same pair of grouping
        ' parameters.
        ArmarPivot1y2(Me.ReportParameters("Agrupacion1").Value, Me.ReportParameters("Agrupacion2").Value)

    End Sub

    ''' <summary>
    ''' Fills the two pivot column slots with the dimensions among vendedor, localidad and convenio
    ''' that the row groupings do not use, reading the choice from the report parameters. When the
    ''' two groupings differ and neither is idNinguna, one dimension remains: it goes in Pivot1 and
    ''' Pivot2 is blanked. For example, Agrupacion1 idConvenio with Agrupacion2 idVendedor gives
    ''' Localidad alone. When only one grouping is in effect, because the other is idNinguna or
    ''' repeats it, two dimensions remain and fill both slots.
    ''' </summary>
    Private Sub ArmarPivot1y2(agrupacion1 As String, arupacion2 As String)

        Select Case Me.ReportParameters("Agrupacion1").Value
            Case "idVendedor"

                Select Case Me.ReportParameters("Agrupacion2").Value
                    Case "idVendedor"
                        'CASE FEO QUE NO DEBERIA DE PASAR , EN DONDE PIVOT 1 ES IGUAL A PIVOT 2 
                        Me.txtTituloPivot1.Value = "Localidad"
                        Me.txtPivot1.Value = "=localidad"
                        Me.txtTituloPivot2.Value = "Convenio"
                        Me.txtPivot2.Value = "=convenio"

                    Case "idLocalidad"
                        Me.txtTituloPivot1.Value = "Convenio"
                        Me.txtPivot1.Value = "=convenio"
                        Me.txtPivot2.Value = ""
                        Me.txtTituloPivot2.Value = ""
                    Case "idConvenio"
                        Me.txtTituloPivot1.Value = "Localidad"
                        Me.txtPivot1.Value = "=localidad"
                        Me.txtPivot2.Value = ""
                        Me.txtTituloPivot2.Value = ""
                    Case "idNinguna"
                        Me.txtTituloPivot1.Value = "Convenio"
                        Me.txtPivot1.Value = "=convenio"
                        Me.txtTituloPivot2.Value = "Localidad"
                        Me.txtPivot2.Value = "=localidad"
                End Select

            Case "idLocalidad"

                Select Case Me.ReportParameters("Agrupacion2").Value
                    Case "idVendedor"
                        Me.txtTituloPivot1.Value = "Convenio"
                        Me.txtPivot1.Value = "=convenio"
                        Me.txtTituloPivot2.Value = ""
                        Me.txtPivot2.Value = ""
                    Case "idConvenio"
                        Me.txtTituloPivot1.Value = "Vendedor"
                        Me.txtPivot1.Value = "=vendedor"
                        Me.txtTituloPivot2.Value = ""
                        Me.txtPivot2.Value = ""
                    Case "idLocalidad"
                        'debe ser la misma agrupacion en los dos sentidos 
                        Me.txtTituloPivot1.Value = "Vendedor"
                        Me.txtPivot1.Value = "=vendedor"
                        Me.txtTituloPivot2.Value = "Convenio"
                        Me.txtPivot2.Value = "=convenio"
                    Case "idNinguna"
                        Me.txtTituloPivot1.Value = "Convenio"
                        Me.txtPivot1.Value = "=convenio"
                        Me.txtTituloPivot2.Value = "Vendedor"
                        Me.txtPivot2.Value = "=vendedor"
                End Select

            Case "idConvenio"

                Select Case Me.ReportParameters("Agrupacion2").Value
                    Case "idVendedor"
                        Me.txtTituloPivot1.Value = "Localidad"
                        Me.txtPivot1.Value = "=localidad"
                        Me.txtTituloPivot2.Value = ""
                        Me.txtPivot2.Value = ""
                    Case "idLocalidad"
                        Me.txtTituloPivot1.Value = "Vendedor"
                        Me.txtPivot1.Value = "=vendedor"
                        Me.txtTituloPivot2.Value = ""
                        Me.txtPivot2.Value = ""
                    Case "idConvenio"
                        'UNA PISTOLA DE CASO QEU NUNCA DEBERIA DE PADECER 
                        Me.txtTituloPivot1.Value = "Localidad"
                        Me.txtPivot1.Value = "=localidad"
                        Me.txtTituloPivot2.Value = "Vendedor"
                        Me.txtPivot2.Value = "=vendedor"
                    Case "idNinguna"
                        Me.txtTituloPivot1.Value = "Vendedor"
                        Me.txtPivot1.Value = "=vendedor"
                        Me.txtTituloPivot2.Value = "Localidad"
                        Me.txtPivot2.Value = "=localidad"
                End Select
            ' With no first grouping, the columns show the two dimensions other than the one in
            ' Agrupacion2.
            Case "idNinguna"

                Select Case Me.ReportParameters("Agrupacion2").Value
                    Case "idVendedor"
                        Me.txtTituloPivot1.Value = "Localidad"
                        Me.txtPivot1.Value = "=localidad"
                        Me.txtTituloPivot2.Value = "Convenio"
                        Me.txtPivot2.Value = "=convenio"
                    Case "idLocalidad"
                        Me.txtTituloPivot1.Value = "Vendedor"
                        Me.txtPivot1.Value = "=vendedor"
                        Me.txtTituloPivot2.Value = "Convenio"
                        Me.txtPivot2.Value = "=convenio"
                    Case "idConvenio"
                        Me.txtTituloPivot1.Value = "Localidad"
                        Me.txtPivot1.Value = "=localidad"
                        Me.txtTituloPivot2.Value = "Vendedor"
                        Me.txtPivot2.Value = "=vendedor"
                    ' With no grouping at all, only vendedor and localidad fit in the two slots,
                    ' so convenio does not appear as a column.
                    Case "idNinguna"
                        Me.txtTituloPivot1.Value = "Vendedor"
                        Me.txtPivot1.Value = "=vendedor"
                        Me.txtTituloPivot2.Value = "Localidad"
                        Me.txtPivot2.Value = "=localidad"
                End Select

        End Select

    End Sub

End Class
