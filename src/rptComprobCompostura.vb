Partial Public Class rptComprobCompostura
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Every control field here is declared WithEvents, so methods in other parts of this partial
    ''' class can attach handlers through Handles clauses, and Friend scope lets other code in the
    ''' same assembly reach them directly.
    ''' </summary>
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    ''' <summary>
    ''' As a Telerik Crosstab, ctbCliProp is a data item with its own DataSource, so it gets its
    ''' rows independently of the report's main data rather than from the detail section.
    ''' </summary>
    Friend WithEvents ctbCliProp As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents txtCliProducto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    ''' <summary>
    ''' ctbCliMateriales is likewise a separate data item, and it and ctbCliFornituras each bind
    ''' their own data source apart from ctbCliProp.
    ''' </summary>
    Friend WithEvents ctbCliMateriales As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents ctbCliFornituras As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox

#Region "Declaraciones"
#End Region

End Class
