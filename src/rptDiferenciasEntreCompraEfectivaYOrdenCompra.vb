Imports modEntities
Imports modPermisos
Imports modFunciones
Imports modEstilos
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rptDiferenciasEntreCompraEfectivaYOrdenCompra
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each text box is declared WithEvents, so a method of this class can handle its events with a
    ''' Handles clause. Assigning a new box to one of these fields moves those handlers from the old
    ''' box to the new one. Friend access lets any code in the same assembly read or replace these
    ''' fields, not only this class. Every field holds Nothing until a box is assigned to it.
    ''' </summary>
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox114 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox115 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox116 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox117 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox123 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox124 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox126 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox127 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox132 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The order in which these fields are declared has no effect on where the boxes appear.
    ''' Placement comes from each box's Location and the report section that holds it.
    ''' </summary>
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' An unassigned Date field holds Date.MinValue (1/1/0001 00:00). If desde and hasta are used
    ''' before both are set, the range collapses to that single instant.
    ''' </summary>
    Dim desde As Date
    ''' <summary>
    ''' Date is a value type, so this field, like desde, can never be Nothing. An unset bound can
    ''' only be detected by comparing it with Date.MinValue, and a genuine date of 1/1/0001 would
    ''' look the same as an unset one.
    ''' </summary>
    Dim hasta As Date

    ''' <summary>
    ''' The literal repeats the class name, so renaming the class leaves this value unchanged. Keep
    ''' the two in step by hand.
    ''' </summary>
    Private Const NombreBase As String = "rptDiferenciasEntreCompraEfectivaYOrdenCompra"

    ''' <summary>
    ''' This field is Nothing until it is assigned, and any member access before then throws
    ''' NullReferenceException.
    ''' </summary>
    Dim fconf As formulario_configuracion

End Class
