Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Partial Public Class rptProductosDevueltosPorVendedor
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' WithEvents lets methods of this class handle these items' events through a Handles clause.
    ''' Assigning a new object to one of these fields moves its handlers from the old object to the
    ''' new one.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' Telerik renders the detail section once for each record of the report's data source, so
    ''' anything placed in it repeats once per record.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' The page footer section is rendered at the bottom of every page of the output, so items
    ''' placed in it appear on each page.
    ''' </summary>
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Friend makes each of these items reachable from any code in the same assembly, so a calling
    ''' form can set a text box's Value before the report is rendered; a Value that starts with "="
    ''' is treated by Telerik as an expression evaluated at render time, not as literal text.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents tbxImpreso As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents tbxSubTitulo As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A PictureBox takes its image from its Value, which may be an Image object, a file path or an
    ''' expression.
    ''' </summary>
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents tbxImpresoPor As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Crosstab binds to its own DataSource, separate from the report's, and groups records on
    ''' rows and columns; each body cell aggregates the records where a row group and a column group
    ''' meet, so a Sum over two matching records holding 3 and 2 shows 5 in that cell.
    ''' </summary>
    Friend WithEvents Crosstab1 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Chart also binds to its own DataSource, so it can plot data other than what the crosstabs
    ''' or the detail section show.
    ''' </summary>
    Friend WithEvents Chart1 As Telerik.Reporting.Chart
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Crosstab2 is a separate item from Crosstab1; each keeps its own data source, groups and
    ''' cells, so changing the settings of one leaves the other unchanged.
    ''' </summary>
    Friend WithEvents Crosstab2 As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Like the other text boxes, this is reachable as a Friend field, so code in the same assembly
    ''' can fill its Value before rendering.
    ''' </summary>
    Friend WithEvents tbxObservaciones As Telerik.Reporting.TextBox
    Friend WithEvents tbxParametroSeleccionado As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Vendedor is Nothing until it is assigned.
    ''' </summary>
    Dim Vendedor As usuario
    ''' <summary>
    ''' Class-level Dim fields are Private. Until assigned, desde and hasta hold Date.MinValue
    ''' (1/1/0001), so code that compares against them sees that date instead of failing.
    ''' </summary>
    Dim desde As Date
    ''' <summary>
    ''' Nothing in this class checks that hasta falls on or after desde, so any ordering rule
    ''' between the two dates must be kept by the code that assigns them.
    ''' </summary>
    Dim hasta As Date
    ''' <summary>
    ''' This is a Telerik.Reporting.Processing.Report, which is a different type from the
    ''' Telerik.Reporting.Report this class inherits. One cannot be used where the other is
    ''' expected.
    ''' </summary>
    Dim Rep As Telerik.Reporting.Processing.Report

End Class
