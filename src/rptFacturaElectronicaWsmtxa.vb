' Declares the sections, panels, crosstabs, picture box and text boxes that make up a Telerik
' report, whose class inherits Telerik.Reporting.Report. Because the class is Partial, these
' fields merge with every other Partial declaration of the same class into one type. Each field is
' Friend WithEvents, so code elsewhere in the assembly can read or replace it, and methods can
' handle its events through Handles clauses. The line and total crosstabs come in two parallel
' sets: one whose names end in FacA and carry IVA-related cells, and one without that suffix and
' without those cells.
Partial Public Class rptFacturaElectronicaWsmtxa
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Page header, detail, page footer and report footer are separate Telerik section types, each
    ''' with its own item collection, so a control has to be added to the section it belongs to for
    ''' it to render there.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    Friend WithEvents detail As Telerik.Reporting.DetailSection

    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection

    ''' <summary>
    ''' Each WithEvents field holds Nothing until something assigns it, so touching a property
    ''' before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents txtFacOriginal As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Panels group text boxes so they can be moved or hidden together; from these declarations
    ''' alone it cannot be told which text box sits inside which panel.
    ''' </summary>
    Friend WithEvents pnlCabecera As Telerik.Reporting.Panel

    Friend WithEvents txtFacTipoCod As Telerik.Reporting.TextBox

    Friend WithEvents txtInicioActiv As Telerik.Reporting.TextBox

    ''' <summary>
    ''' The numbered TextBox fields give no hint of their content in their names, so check where
    ''' each one is placed before reusing or renaming it.
    ''' </summary>
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox

    Friend WithEvents txtIngresosBrutos As Telerik.Reporting.TextBox

    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox

    Friend WithEvents txtFacCuit As Telerik.Reporting.TextBox

    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    Friend WithEvents txtFacFecha As Telerik.Reporting.TextBox

    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox

    Friend WithEvents txtFacNro As Telerik.Reporting.TextBox

    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox

    Friend WithEvents txtFacPtoVta As Telerik.Reporting.TextBox

    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox

    Friend WithEvents txtFacCondicionIva As Telerik.Reporting.TextBox

    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox

    Friend WithEvents txtFacDomicilioComercial As Telerik.Reporting.TextBox

    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox

    Friend WithEvents txtFacTipo As Telerik.Reporting.TextBox

    Friend WithEvents txtFacRazonSocial As Telerik.Reporting.TextBox

    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    Friend WithEvents txtFacTipoFactura As Telerik.Reporting.TextBox

    Friend WithEvents txtFacNombreFantasia As Telerik.Reporting.TextBox

    Friend WithEvents pnlFechas As Telerik.Reporting.Panel

    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    Friend WithEvents txtFacDesde As Telerik.Reporting.TextBox

    Friend WithEvents txtFacHasta As Telerik.Reporting.TextBox

    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox

    Friend WithEvents txtFacVtoPago As Telerik.Reporting.TextBox

    Friend WithEvents pnlCliente As Telerik.Reporting.Panel

    Friend WithEvents txtCliCuit As Telerik.Reporting.TextBox

    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox

    Friend WithEvents txtCliApeYNom As Telerik.Reporting.TextBox

    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox

    Friend WithEvents txtCliCondIva As Telerik.Reporting.TextBox

    Friend WithEvents txtPieCAE As Telerik.Reporting.TextBox

    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' The FacA line crosstab declares IVA and IVA-subtotal cells (txtIvaFacA, txtSubtotalIvaFacA)
    ''' that crtLineasFac has no counterpart for, so a column change here does not carry over to the
    ''' other set automatically.
    ''' </summary>
    Friend WithEvents crtLineasFacA As Telerik.Reporting.Crosstab

    Friend WithEvents txtPrecioFacA As Telerik.Reporting.TextBox

    Friend WithEvents txtBonificacionFacA As Telerik.Reporting.TextBox

    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox

    Friend WithEvents txtCodigoFacA As Telerik.Reporting.TextBox

    Friend WithEvents txtDescripcionFacA As Telerik.Reporting.TextBox

    Friend WithEvents txtCantidadFacA As Telerik.Reporting.TextBox

    Friend WithEvents txtSubtotalFacA As Telerik.Reporting.TextBox

    Friend WithEvents txtIvaFacA As Telerik.Reporting.TextBox

    Friend WithEvents txtSubtotalIvaFacA As Telerik.Reporting.TextBox

    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Unlike crtTotalesFac, this totals crosstab declares gravado and impuestos value cells, while
    ''' both sets declare an OT amount cell.
    ''' </summary>
    Friend WithEvents crtTotalesFacA As Telerik.Reporting.Crosstab

    Friend WithEvents txtImpuestosValFacA As Telerik.Reporting.TextBox

    Friend WithEvents txtImporteOTFacA As Telerik.Reporting.TextBox

    Friend WithEvents txtImporteGravadoFacA As Telerik.Reporting.TextBox

    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' txtImporteTotalFacA is declared right after this panel, but declaration order sets neither
    ''' parent nor position.
    ''' </summary>
    Friend WithEvents pnlTotales As Telerik.Reporting.Panel

    Friend WithEvents txtImporteTotalFacA As Telerik.Reporting.TextBox

    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' txtPieVtoCAE shares the Pie prefix with txtPieCAE; the two are declared apart and nothing
    ''' here ties their layout together.
    ''' </summary>
    Friend WithEvents txtPieVtoCAE As Telerik.Reporting.TextBox

    ''' <summary>
    ''' This crosstab has no FacA or non-FacA twin, so it is the only one of the five not duplicated
    ''' between the two sets.
    ''' </summary>
    Friend WithEvents crtOtrosTributos As Telerik.Reporting.Crosstab

    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox

    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection

    ''' <summary>
    ''' The only picture item in the report; every other content field is a text box, panel or
    ''' crosstab.
    ''' </summary>
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox

    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox

    Friend WithEvents txtUnidadFacA As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Mirrors crtLineasFacA with matching code, description, quantity, unit, price, bonificación
    ''' and subtotal cells but no IVA cells, so edits common to both line layouts have to be made
    ''' twice.
    ''' </summary>
    Friend WithEvents crtLineasFac As Telerik.Reporting.Crosstab

    Friend WithEvents txtPrecioFac As Telerik.Reporting.TextBox

    Friend WithEvents txtBonificacionFac As Telerik.Reporting.TextBox

    Friend WithEvents txtSubtotalFac As Telerik.Reporting.TextBox

    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox

    Friend WithEvents txtCodigoFac As Telerik.Reporting.TextBox

    Friend WithEvents txtDescripcionFac As Telerik.Reporting.TextBox

    Friend WithEvents txtCantidadFac As Telerik.Reporting.TextBox

    Friend WithEvents txtUnidadFac As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Declares subtotal, total and OT amount cells; the total for the FacA set is a separate text
    ''' box, txtImporteTotalFacA.
    ''' </summary>
    Friend WithEvents crtTotalesFac As Telerik.Reporting.Crosstab

    Friend WithEvents txtImporteSubtotalFac As Telerik.Reporting.TextBox

    Friend WithEvents txtImporteTotalFac As Telerik.Reporting.TextBox

    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox

    Friend WithEvents txtImporteOTFac As Telerik.Reporting.TextBox

    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Assigning a new instance to any WithEvents field, this one included, detaches Handles-bound
    ''' handlers from the old object and attaches them to the new one, so replacing a control at run
    ''' time keeps its event wiring.
    ''' </summary>
    Friend WithEvents txtObservaciones As Telerik.Reporting.TextBox

End Class
