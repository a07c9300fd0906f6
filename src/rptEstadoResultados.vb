Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rptEstadoResultados
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declared WithEvents so that methods in any part of this partial class can handle their
    ''' events with a Handles clause; each field stays Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents TextBox147 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox157 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox158 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox161 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox162 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox156 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The page footer section is held WithEvents like the text boxes, so its events can be bound
    ''' the same way.
    ''' </summary>
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox

End Class
