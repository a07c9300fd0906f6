' Declares the layout items and private state of a Telerik report class: page header, detail and
' page footer sections, many text boxes, an HTML text box, a picture box and two crosstabs, plus
' date, flag, cliente and accumulator fields. The layout items are Friend WithEvents, so code in
' the same assembly can reach them and event handlers can attach to them through Handles clauses.
' Instance fields hold values for one report object. The four Shared fields hold one value per
' application domain, which every instance of the report reads and writes.
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting.Processing
Imports modEntities

Partial Public Class rptMovimientosCtaCte
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The three sections split the layout. In Telerik Reporting the page header and page footer
    ''' repeat on each rendered page, and the detail section repeats once for each data row.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The PictureBox displays an image in the page header area, next to the text boxes declared
    ''' around it.
    ''' </summary>
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Unlike the plain TextBox fields, an HtmlTextBox interprets its value as a limited subset of
    ''' HTML formatting tags, so any text placed in it is read as markup.
    ''' </summary>
    Friend WithEvents htmlCliente As Telerik.Reporting.HtmlTextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Crosstab groups its data into rows and columns and has its own DataSource. ctbMeses and
    ''' ctbTodo are separate items, so each one is bound and laid out independently.
    ''' </summary>
    Friend WithEvents ctbMeses As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitCtaCte As Telerik.Reporting.TextBox
    Friend WithEvents ctbTodo As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox108 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox109 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox126 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox127 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox182 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox183 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox192 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox195 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox196 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox199 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox210 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox211 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox214 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox137 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox138 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox139 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox143 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox145 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox147 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox149 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox150 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox152 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox153 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox154 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox155 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox156 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox174 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox175 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox171 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox176 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox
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
    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox180 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox181 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox194 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox206 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox207 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox208 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox209 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Date values also carry a time of day, so any comparison against desde or hasta includes that
    ''' time and not only the calendar day.
    ''' </summary>
    Private desde As Date
    Private hasta As Date
    ''' <summary>
    ''' Nullable Boolean has three states. Nothing is distinct from False, so code must test
    ''' HasValue before it reads Value, because Value throws InvalidOperationException when the
    ''' field is empty.
    ''' </summary>
    Private conciliado As Boolean?
    ''' <summary>
    ''' Holds a reference that stays Nothing until it is assigned, so any member access on it before
    ''' then throws NullReferenceException.
    ''' </summary>
    Private cliente As cliente
    ''' <summary>
    ''' A Unit pairs a number with a measurement type such as centimeters or inches, so a stored
    ''' position keeps its unit when it is applied again.
    ''' </summary>
    Private topOrig As Telerik.Reporting.Drawing.Unit
    ''' <summary>
    ''' Shared Decimals start at zero once per application domain, not once per report. Creating a
    ''' new instance does not reset them, so reports rendered one after another or at the same time
    ''' share the same running values.
    ''' </summary>
    Private Shared _acumulado As Decimal
    Private Shared _acumuladoCF As Decimal
    Private Shared _acumuladoSenia As Decimal
    ''' <summary>
    ''' This Shared Integer defaults to 0 and, like the Decimals above, keeps a single value for all
    ''' instances of the report.
    ''' </summary>
    Private Shared _cliente_id As Integer

End Class
