' Declares the controls of a Telerik report class: its page header, detail and page footer
' sections, four crosstabs, a picture box and many text boxes, plus a private list of
' billete_movimiento items. Every control is held in a Friend WithEvents field, so other code in
' the same assembly can reach it and any handler bound with a Handles clause follows whatever
' instance is in that field. Because the class is Partial and inherits Telerik.Reporting.Report,
' the Telerik report engine and viewers render it as a report. The list field is the only state in
' the file that is not a report control.
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Partial Public Class rptComprobanteCaja
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Telerik renders the page header section at the top of each page, so items placed in it
    ''' repeat on every page. Renaming this or any other WithEvents field breaks each Handles clause
    ''' that names it.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' The detail section is rendered once per record of the report's data source. With no data
    ''' source it is rendered once.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' ctbBilletes is one of four Crosstab fields in this class. A crosstab lays out its own rows
    ''' and columns from its own data source, separate from the data of the detail section. Which of
    ''' the TextBox fields below are its cells is not fixed by the order of these declarations.
    ''' </summary>
    Friend WithEvents ctbBilletes As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' txtFechaImpresion, txtNumero, txtDatos and txtDeclaracion are the only text boxes with
    ''' descriptive names. The numbered TextBox fields are referred to by their generated names, so
    ''' any code that targets one must use the exact number.
    ''' </summary>
    Friend WithEvents txtFechaImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtNumero As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents txtDatos As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' pblogo1 is the only PictureBox field in the class. It is empty until its Value is set, at
    ''' design time or in code.
    ''' </summary>
    Friend WithEvents pblogo1 As Telerik.Reporting.PictureBox
    Friend WithEvents txtDeclaracion As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Telerik renders the page footer section at the bottom of each page.
    ''' </summary>
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' ctbCuentas is a second crosstab with its own data binding.
    ''' </summary>
    Friend WithEvents ctbCuentas As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox107 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox108 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox109 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox112 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox114 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox115 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox116 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox117 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox118 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox119 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox136 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox137 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox139 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox149 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox150 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox152 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' ctbMercadoPagoQR is a third crosstab with its own data binding. It is kept under this exact
    ''' name, so any Handles clause or code that refers to it must use the same name.
    ''' </summary>
    Friend WithEvents ctbMercadoPagoQR As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox169 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox176 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox178 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox182 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox183 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox184 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox185 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox186 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox187 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' ctbCtaCte is the fourth crosstab field.
    ''' </summary>
    Friend WithEvents ctbCtaCte As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox153 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox154 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox155 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox156 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox157 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox158 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox161 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox162 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Holds the billete_movimiento records for the report. As a reference-type field it is Nothing
    ''' until a value is assigned, so enumerating it or reading Count before that raises a
    ''' NullReferenceException. Being Private, it can be reached only from code of this class, in
    ''' any of its partial declarations.
    ''' </summary>
    Private _lstBilleteMovimiento As List(Of billete_movimiento)

End Class
