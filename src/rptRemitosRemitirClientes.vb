' Declares one part of a Telerik report class: the report's controls as Friend WithEvents fields,
' and private state holding a Windows Forms form reference and two dates. Declaring the controls
' WithEvents lets methods of the class handle their events through Handles clauses.
Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rptRemitosRemitirClientes
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Reassigning any of these WithEvents fields moves its Handles-bound event handlers to the new
    ''' instance. Friend makes the fields reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents TextBox183 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox175 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' ctbFacturas is the only Crosstab among these fields; every other control field is a TextBox.
    ''' </summary>
    Friend WithEvents ctbFacturas As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' frmBP is typed as System.Windows.Forms.Form, so the report depends on the Windows Forms
    ''' library. It stays Nothing until it is assigned.
    ''' </summary>
    Private frmBP As Windows.Forms.Form
    ''' <summary>
    ''' Date is a value type, so desde and hasta are never Nothing. Until they are assigned, both
    ''' read as Date.MinValue.
    ''' </summary>
    Private desde As Date
    Private hasta As Date
End Class
