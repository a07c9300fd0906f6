Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' One row per client and phone, for greeting clients on their profession's celebration day.
''' </summary>
Public Class oClienteProfesion
#Region "Propiedades"
    ''' <summary>
    ''' Stays 0 when the row's entity columns are NULL, which the left join from cliente to entidad
    ''' allows.
    ''' </summary>
    Property id As Integer = 0
    ''' <summary>
    ''' Setters store the raw value and getters trim it, so readers such as CodyNro and AyN always
    ''' see trimmed text. A property set to Nothing makes its getter throw, because Trim is called
    ''' on the stored field.
    ''' </summary>
    Private _apellido As String = ""
    Public Property apellido() As String
        Get
            Return Me._apellido.Trim
        End Get
        Set(ByVal value As String)
            Me._apellido = value
        End Set
    End Property
    Private _nombre As String = ""
    Public Property nombre() As String
        Get
            Return Me._nombre.Trim
        End Get
        Set(ByVal value As String)
            Me._nombre = value
        End Set
    End Property
    Private _mail As String = ""
    Public Property mail() As String
        Get
            Return Me._mail.Trim
        End Get
        Set(ByVal value As String)
            Me._mail = value
        End Set
    End Property
    Private _tipo As String = ""
    Public Property tipo() As String
        Get
            Return Me._tipo.Trim
        End Get
        Set(ByVal value As String)
            Me._tipo = value
        End Set
    End Property

    Private _cod_area As String = ""
    Public Property cod_area() As String
        Get
            Return Me._cod_area.Trim
        End Get
        Set(ByVal value As String)
            Me._cod_area = value
        End Set
    End Property

    Private _numero As String = ""
    Public Property numero() As String
        Get
            Return Me._numero.Trim
        End Get
        Set(ByVal value As String)
            Me._numero = value
        End Set
    End Property

    Private _horario_manana As String = ""
    Public Property horario_manana() As String
        Get
            Return Me._horario_manana.Trim
        End Get
        Set(ByVal value As String)
            Me._horario_manana = value
        End Set
    End Property
    Private _horario_tarde As String = ""
    Public Property horario_tarde() As String
        Get
            Return Me._horario_tarde.Trim
        End Get
        Set(ByVal value As String)
            Me._horario_tarde = value
        End Set
    End Property

    ''' <summary>
    ''' The getter never reads this field, so the result depends only on apellido and nombre. With
    ''' both empty it returns ", ".
    ''' </summary>
    Private _AyN As String = ""
    Public Property AyN() As String
        Get
            ' Always built from the trimmed surname and first name as "apellido, nombre".
            Return Me.apellido & ", " & Me.nombre
        End Get
        Set(ByVal value As String)
            Me._AyN = value
        End Set
    End Property

    Private _CodyNro As String = ""
    Public Property CodyNro() As String
        Get

            ' Joins whichever of area code and number are present, for example "351" and "4567890"
            ' give "351-4567890".
            If Me.cod_area <> "" And Me.numero <> "" Then
                ' An area code made only of zeros, such as "0" or "00", is
                ' dropped and only the number is returned.
                If Me.cod_area.Trim("0"c) = "" Then
                    Return Me.numero
                Else
                    Return Me.cod_area & "-" & Me.numero
                End If
            Else
                ' Reached when at least one part is empty. "" with "4567890" gives "4567890",
                ' "351" with "" gives "351", and two empty parts give "".
                If Me.cod_area = "" And Me.numero <> "" Then
                    Return Me.numero
                ElseIf Me.cod_area <> "" And Me.numero = "" Then
                    Return Me.cod_area
                Else
                    Return ""
                End If
            End If
        End Get
        Set(ByVal value As String)
            Me._CodyNro = value
        End Set
    End Property

    Private _profesion As String = ""
    Public Property profesion() As String
        Get
            Return Me._profesion.Trim
        End Get
        Set(ByVal value As String)
            Me._profesion = value
        End Set
    End Property

    ''' <summary>
    ''' Keeps DateTime's default value when the column is NULL. The query filters and orders only by
    ''' month and day, never by year.
    ''' </summary>
    Private _fecha_celebracion As DateTime
    Public Property fecha_celebracion() As DateTime
        Get
            Return Me._fecha_celebracion
        End Get
        Set(ByVal value As DateTime)
            Me._fecha_celebracion = value
        End Set
    End Property

#End Region
#Region "Métodos"


    ''' <summary>
    ''' Returns an empty list when nothing matches. The adapter opens the connection if it is closed
    ''' and restores that state after Fill.
    ''' </summary>
    Public Shared Function FillListByProfesion(ByRef _Conexion As MySqlConnection, fecha1 As Date, fecha2 As Date) As List(Of oClienteProfesion)
        ' Disposing the command at the end of Using also covers the early Return below.
        Using _Command As New MySqlCommand
            Dim _Result As New List(Of oClienteProfesion)

            ' Dates are compared as zero-padded "MM DD" strings, so string order matches calendar
            ' order and the year is ignored. The first branch handles a range inside one year:
            ' March 1 to March 31 keeps "03 01" through "03 31". The second branch handles a range
            ' that wraps past year-end. Dec 20 to Jan 10 gives "12 20" > "01 10", so it keeps
            ' dates from "12 20" on or up to "01 10". Ordering is by "MM DD", so in that case
            ' January rows come before December rows. Professions equal to ' NO DEFINIDO', with
            ' its leading space, are excluded.
            _Command.CommandText = "select e.id, e.apellido, e.nombre, e.mail,
t.tipo as tipo, t.cod_area as cod_area, t.numero as numero, t.horario_manana, t.horario_tarde, p.profesion, p.fecha_celebracion
from profesion p join cliente c on c.profesion_id = p.id  LEFT join entidad e  on c.entidad_id = e.id left join telefono t on e.id = t.entidad_id 
where ((DATE_FORMAT(?fecha1, '%m %d') <= DATE_FORMAT(?fecha2, '%m %d') and DATE_FORMAT(fecha_celebracion, '%m %d') BETWEEN DATE_FORMAT(?fecha1, '%m %d') and DATE_FORMAT(?fecha2, '%m %d'))
or (DATE_FORMAT(?fecha1, '%m %d') > DATE_FORMAT(?fecha2, '%m %d') and (DATE_FORMAT(fecha_celebracion, '%m %d') >= DATE_FORMAT(?fecha1, '%m %d') or DATE_FORMAT(fecha_celebracion, '%m %d') <= DATE_FORMAT(?fecha2, '%m %d'))))
and profesion <> ' NO DEFINIDO'
ORDER BY DATE_FORMAT(fecha_celebracion, '%m %d'), e.id
   "
            With _Command
                ' Stripping the time makes both bounds plain days. The same two parameters serve
                ' every ?fecha1 and ?fecha2 placeholder in the text.
                .Parameters.AddWithValue("?fecha1", fecha1.Date)
                .Parameters.AddWithValue("?fecha2", fecha2.Date)
                ' The connection is only assigned here, never replaced, so the caller's reference
                ' is left unchanged.
                .Connection = _Conexion
            End With

            Dim _Data As New MySqlDataAdapter(_Command)
            Dim _Table As New DataTable

            ' One row per client and phone. A client with three phones yields three rows, and a
            ' client with no phone yields one row with empty phone fields.
            _Data.Fill(_Table)

            If _Table.Rows.Count > 0 Then
                For Each _Row As DataRow In _Table.Rows
                    ' Rows are not merged, so the same id can appear in several items, one per
                    ' phone, in the query's order.
                    Dim Item As New oClienteProfesion
                    ' Each column is checked for NULL because the outer joins can leave it empty,
                    ' so the property keeps its default.
                    If _Row("id") IsNot DBNull.Value Then Item.id = CInt(_Row("id"))
                    If _Row("apellido") IsNot DBNull.Value Then Item.apellido = CStr(_Row("apellido"))
                    If _Row("nombre") IsNot DBNull.Value Then Item.nombre = CStr(_Row("nombre"))
                    If _Row("mail") IsNot DBNull.Value Then Item.mail = CStr(_Row("mail"))
                    If _Row("tipo") IsNot DBNull.Value Then Item.tipo = CStr(_Row("tipo"))
                    If _Row("cod_area") IsNot DBNull.Value Then Item.cod_area = CStr(_Row("cod_area"))
                    If _Row("numero") IsNot DBNull.Value Then Item.numero = CStr(_Row("numero"))
                    If _Row("horario_manana") IsNot DBNull.Value Then Item.horario_manana = CStr(_Row("horario_manana"))
                    If _Row("horario_tarde") IsNot DBNull.Value Then Item.horario_tarde = CStr(_Row("horario_tarde"))
                    If _Row("profesion") IsNot DBNull.Value Then Item.profesion = CStr(_Row("profesion"))
                    ' The value is converted through its string form and parsed again under the
                    ' current culture, then stored as a full DateTime.
                    If _Row("fecha_celebracion") IsNot DBNull.Value Then Item.fecha_celebracion = DateTime.Parse(_Row("fecha_celebracion").ToString)
                    _Result.Add(Item)
                Next
            End If

            ' An empty table falls through the If, so callers get an empty list, never Nothing.
            Return _Result
        End Using
    End Function


#End Region
End Class
