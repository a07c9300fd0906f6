Partial Public Class rptPrueba2
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each of these Friend WithEvents fields holds one Telerik.Reporting.TextBox of the report;
    ''' being Friend, any code in the same assembly can read or replace it, and until something
    ''' assigns it the field is Nothing, so touching its members first throws
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents TextBox178 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox157 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox158 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox161 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox162 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox172 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox165 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox166 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox167 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox173 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox168 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox169 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox170 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Because the fields are declared WithEvents, assigning a different TextBox to one of them
    ''' detaches any Handles-clause handlers in this class from the old box and attaches them to the
    ''' new one.
    ''' </summary>
    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox180 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox181 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox194 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox206 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox207 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox208 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox209 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The numbers in these field names are not in sequence, so find a box by its exact name and
    ''' not by its position in this list.
    ''' </summary>
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Private field that stays Nothing until assigned, so any member access on it before
    ''' assignment throws NullReferenceException.
    ''' </summary>
    Dim Cls As ClsParametroOrdenamiento
End Class
