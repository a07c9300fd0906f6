' Holds one birthday-report row per client, with contact, phone and partner data, and loads those
' rows from MySQL for a month-day window. FillListByCumpleanos runs one joined query, turns each
' DataRow into an instance, and copies only non-null columns. The constructor's empty strings,
' zeros and 1900-01-01 date therefore remain for missing data. String properties return trimmed
' values, and AyN, CodyNro and AyN2 build display text from other properties on each read. Option
' Compare Text makes the string comparisons in this file case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Public Class oClienteCumpleanos
    ''' <summary>
    ''' String fields must not be Nothing: their properties call Trim on read, which would throw, so
    ''' the constructor sets each one to an empty string.
    ''' </summary>
    Private _id As Integer
    Private _trabajo As String
    Private _nombre As String
    Private _apellido As String
    Private _domicilio As String
    Private _fecha_nacimiento As DateTime
    Private _mail As String
    Private _edad As Integer
    Private _tipo As String
    Private _cod_area As String
    Private _numero As String
    Private _horario_manana As String
    Private _horario_tarde As String
    ''' <summary>
    ''' _AyN, _CodyNro and _AyN2 keep what their setters receive; the getters build their text from
    ''' other properties instead.
    ''' </summary>
    Private _AyN As String
    Private _CodyNro As String
    Private _id2 As Integer
    Private _apellido2 As String
    Private _nombre2 As String
    Private _mail2 As String
    Private _AyN2 As String
    Private _localidad As String

    Public Property id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
    ''' <summary>
    ''' A read returns the trimmed value, so comparisons and concatenations never see surrounding
    ''' spaces; the same holds for every string property with a Trim getter.
    ''' </summary>
    Public Property apellido() As String
        Get
            Return _apellido.Trim
        End Get
        Set(ByVal value As String)
            _apellido = value
        End Set
    End Property
    Public Property nombre() As String
        Get
            Return _nombre.Trim
        End Get
        Set(ByVal value As String)
            _nombre = value
        End Set
    End Property
    Public Property domicilio() As String
        Get
            Return _domicilio.Trim
        End Get
        Set(ByVal value As String)
            _domicilio = value
        End Set
    End Property
    ''' <summary>
    ''' Stays at the constructor's 1900-01-01 when the query returns no birth date.
    ''' </summary>
    Public Property fecha_nacimiento() As DateTime
        Get
            Return _fecha_nacimiento
        End Get
        Set(ByVal value As DateTime)
            _fecha_nacimiento = value
        End Set
    End Property
    Public Property mail() As String
        Get
            Return _mail.Trim
        End Get
        Set(ByVal value As String)
            _mail = value
        End Set
    End Property
    ''' <summary>
    ''' Age in whole years as computed by the query, not by this class.
    ''' </summary>
    Public Property edad() As Integer
        Get
            Return _edad
        End Get
        Set(ByVal value As Integer)
            _edad = value
        End Set
    End Property
    Public Property localidad() As String
        Get
            Return _localidad.Trim
        End Get
        Set(ByVal value As String)
            _localidad = value
        End Set
    End Property
    Public Property tipo() As String
        Get
            Return _tipo.Trim
        End Get
        Set(ByVal value As String)
            _tipo = value
        End Set
    End Property
    Public Property cod_area() As String
        Get
            Return _cod_area.Trim
        End Get
        Set(ByVal value As String)
            _cod_area = value
        End Set
    End Property
    Public Property numero() As String
        Get
            Return _numero.Trim
        End Get
        Set(ByVal value As String)
            _numero = value
        End Set
    End Property
    Public Property horario_manana() As String
        Get
            Return _horario_manana.Trim
        End Get
        Set(ByVal value As String)
            _horario_manana = value
        End Set
    End Property
    Public Property horario_tarde() As String
        Get
            Return _horario_tarde.Trim
        End Get
        Set(ByVal value As String)
            _horario_tarde = value
        End Set
    End Property
    ''' <summary>
    ''' With both parts present the result is "apellido,nombre" with no space, e.g. " Ape " and
    ''' "Nom" give "Ape,Nom"; with one part present only that part is returned; with neither the
    ''' result is an empty string.
    ''' </summary>
    Public Property AyN() As String
        Get
            If apellido <> "" And nombre <> "" Then
                If apellido = "" Then
                    Return nombre
                Else
                    Return apellido & "," & nombre
                End If
            Else
                If apellido = "" And nombre <> "" Then
                    Return nombre
                ElseIf apellido <> "" And nombre = "" Then
                    Return apellido
                Else
                    Return ""
                End If
            End If
        End Get
        Set(ByVal value As String)
            _AyN = value
        End Set
    End Property
    ''' <summary>
    ''' Joins area code and number with a hyphen, dropping an area code made only of zeros: "011"
    ''' and "4555" give "011-4555", but "00" and "4555" give "4555". With one part blank, the other
    ''' is returned alone.
    ''' </summary>
    Public Property CodyNro() As String
        Get
            If cod_area <> "" And numero <> "" Then
                If cod_area.Trim("0"c) = "" Then
                    Return numero
                Else
                    Return cod_area & "-" & numero
                End If
            Else
                If cod_area = "" And numero <> "" Then
                    Return numero
                ElseIf cod_area <> "" And numero = "" Then
                    Return cod_area
                Else
                    Return ""
                End If
            End If
        End Get
        Set(ByVal value As String)
            _CodyNro = value
        End Set
    End Property
    ''' <summary>
    ''' Partner's entity id from the PAREJA relation; stays 0 when the client has none.
    ''' </summary>
    Public Property id2() As Integer
        Get
            Return _id2
        End Get
        Set(ByVal value As Integer)
            _id2 = value
        End Set
    End Property
    Public Property apellido2() As String
        Get
            Return _apellido2.Trim
        End Get
        Set(ByVal value As String)
            _apellido2 = value
        End Set
    End Property
    Public Property nombre2() As String
        Get
            Return _nombre2.Trim
        End Get
        Set(ByVal value As String)
            _nombre2 = value
        End Set
    End Property
    Public Property mail2() As String
        Get
            Return _mail2.Trim
        End Get
        Set(ByVal value As String)
            _mail2 = value
        End Set
    End Property
    ''' <summary>
    ''' Same rules as AyN, applied to the partner's apellido2 and nombre2.
    ''' </summary>
    Public Property AyN2() As String
        Get
            If apellido2 <> "" And nombre2 <> "" Then
                If apellido2 = "" Then
                    Return nombre2
                Else
                    Return apellido2 & "," & nombre2
                End If
            Else
                If apellido2 = "" And nombre2 <> "" Then
                    Return nombre2
                ElseIf apellido2 <> "" And nombre2 = "" Then
                    Return apellido2
                Else
                    Return ""
                End If
            End If
        End Get
        Set(ByVal value As String)
            _AyN2 = value
        End Set
    End Property

    ''' <summary>
    ''' Sets every string to empty so the trimming getters never hit Nothing, and gives the numeric
    ''' and date fields the defaults that rows with NULL columns keep.
    ''' </summary>
    Public Sub New()
        id() = 0
        apellido() = ""
        nombre() = ""
        domicilio() = ""
        ' The text is converted implicitly to midnight on 1900-01-01, the value kept when no birth
        ' date is loaded.
        fecha_nacimiento() = "1900-01-01 00:00:00"
        mail() = ""
        edad() = 0
        tipo() = ""
        cod_area() = ""
        numero() = ""
        horario_manana() = ""
        horario_tarde() = ""
        AyN() = ""
        CodyNro() = ""
        AyN2() = ""
        id2() = 0
        apellido2() = ""
        nombre2() = ""
        mail2() = ""
        localidad() = ""
    End Sub

    ''' <summary>
    ''' Matches birthdays by month and day only, ignoring the year, because 'MM DD' strings are
    ''' compared. A range from late December to early January, where fecha1's "12 .." comes after
    ''' fecha2's "01 ..", matches the days from fecha1 to the year's end and from its start to fecha2.
    ''' </summary>
    Public Shared Function FillListByCumpleanos(ByRef _Conexion As MySqlConnection, _
                              ByVal fecha1 As Date, _
                              ByVal fecha2 As Date) As List(Of oClienteCumpleanos)
        Using _Comando As New MySqlCommand
            Dim _coll As New List(Of oClienteCumpleanos)
            Dim _item As oClienteCumpleanos
            Dim _dtaDatos As MySqlDataAdapter
            Dim _dtbDatos As DataTable

            ' edad subtracts the birth year from the current year, then 1 more if this year's
            ' birthday has not yet arrived: a birthday in August, read in March of a year 34
            ' later, gives 34 - 1 = 33. The left joins to telefono and to the PAREJA relation give
            ' one row per phone and partner combination, so a client with two phones yields two
            ' items. '%m %d' is zero-padded, so text order equals calendar order ("02 05" before
            ' "11 30"). The ORDER BY keeps each client's rows together by birthday, then id.
            _Comando.CommandText = " select e.id, e.fecha_nacimiento, e.apellido, e.nombre,l.nombre as localidad,e.domicilio as domicilio, e.mail," & _
                                          "YEAR(CURRENT_DATE())-YEAR(e.fecha_nacimiento) " & vbCrLf & _
                                          " + IF(DATE_FORMAT(CURDATE(),'%m-%d') >= DATE_FORMAT(e.fecha_nacimiento,'%m-%d'), 0, -1) " & vbCrLf & _
                                          " AS edad , t.tipo as tipo, t.cod_area as cod_area, t.numero as numero, t.horario_manana, t.horario_tarde, " & vbCrLf & _
                                          " e2.id as id2, e2.apellido as apellido2, e2.nombre as nombre2, e2.mail as mail2 " & vbCrLf & _
                                          " from  cliente c left join entidad e on  c.entidad_id = e.id lefT join localidad l on e.localidad_id = l.id " & _
                                          "lefT join telefono t on e.id = t.entidad_id " & vbCrLf & _
                                          " left join relacion r on r.entidad_id_Origen = e.id AND relacion='PAREJA' left join entidad e2 on r.entidad_id_Destino = e2.id " & vbCrLf & _
                                          " WHERE ((DATE_FORMAT(?fecha1, '%m %d') <= DATE_FORMAT(?fecha2, '%m %d') AND DATE_FORMAT(e.fecha_nacimiento, '%m %d') BETWEEN DATE_FORMAT(?fecha1, '%m %d') and DATE_FORMAT(?fecha2, '%m %d')) " & vbCrLf & _
                                          " OR (DATE_FORMAT(?fecha1, '%m %d') > DATE_FORMAT(?fecha2, '%m %d') AND (DATE_FORMAT(e.fecha_nacimiento, '%m %d') >= DATE_FORMAT(?fecha1, '%m %d') OR DATE_FORMAT(e.fecha_nacimiento, '%m %d') <= DATE_FORMAT(?fecha2, '%m %d')))) " & vbCrLf & _
                                          " ORDER BY DATE_FORMAT(e.fecha_nacimiento, '%m %d'), e.id  "

            ' objComand2 refers to the same command object, so the parameters added here are the
            ' ones the adapter uses.
            Dim objComand2 As MySqlCommand = _Comando
            With objComand2
                .Parameters.AddWithValue("?relacion", "PAREJA")
                ' .Date drops the time of day; only the month and day of each parameter matter to
                ' the WHERE clause.
                .Parameters.AddWithValue("?fecha1", fecha1.Date)
                .Parameters.AddWithValue("?fecha2", fecha2.Date)
                ' The caller's connection is used as given; DbDataAdapter.Fill opens it if it is
                ' closed and closes it again afterwards, and leaves an already open connection
                ' open.
                .Connection = _Conexion
            End With


            _dtaDatos = New MySqlDataAdapter(_Comando)
            _dtbDatos = New DataTable
            _dtaDatos.Fill(_dtbDatos)

            ' With no matching rows the method returns an empty list, never Nothing.
            If _dtbDatos.Rows.Count > 0 Then
                For Each _Fila As DataRow In _dtbDatos.Rows
                    _item = New oClienteCumpleanos
                    ' Each column is copied only when it is not DBNull, so NULL columns leave the
                    ' constructor's defaults in place.
                    If _Fila.Item("id") IsNot DBNull.Value Then
                        _item.id = _Fila.Item("id")
                    End If

                    If _Fila.Item("fecha_nacimiento") IsNot DBNull.Value Then
                        _item.fecha_nacimiento = DateTime.Parse(_Fila.Item("fecha_nacimiento").ToString)
                    End If
                    If _Fila.Item("apellido") IsNot DBNull.Value Then
                        _item.apellido = _Fila.Item("apellido")
                    End If
                    If _Fila.Item("nombre") IsNot DBNull.Value Then
                        _item.nombre = _Fila.Item("nombre")
                    End If
                    If _Fila.Item("edad") IsNot DBNull.Value Then
                        ' edad arrives as a numeric column and is converted implicitly to Integer
                        ' on assignment.
                        _item.edad = _Fila.Item("edad")
                    End If
                    If _Fila.Item("mail") IsNot DBNull.Value Then
                        _item.mail = _Fila.Item("mail")
                    End If
                    If _Fila.Item("domicilio") IsNot DBNull.Value Then
                        _item.domicilio = _Fila.Item("domicilio")
                    End If
                    If _Fila.Item("tipo") IsNot DBNull.Value Then
                        _item.tipo = _Fila.Item("tipo")
                    End If
                    If _Fila.Item("cod_area") IsNot DBNull.Value Then
                        _item.cod_area = _Fila.Item("cod_area")
                    End If
                    If _Fila.Item("numero") IsNot DBNull.Value Then
                        _item.numero = _Fila.Item("numero")
                    End If
                    If _Fila.Item("horario_manana") IsNot DBNull.Value Then
                        _item.horario_manana = _Fila.Item("horario_manana")
                    End If
                    If _Fila.Item("horario_tarde") IsNot DBNull.Value Then
                        _item.horario_tarde = _Fila.Item("horario_tarde")
                    End If
                    If _Fila.Item("localidad") IsNot DBNull.Value Then
                        _item.localidad = _Fila.Item("localidad")
                    End If

                    ' Partner columns are NULL when the client has no PAREJA relation, so id2
                    ' stays 0 and apellido2, nombre2 and mail2 stay empty, which makes AyN2 return
                    ' an empty string.
                    If _Fila.Item("id2") IsNot DBNull.Value Then
                        _item.id2 = _Fila.Item("id2")
                    End If
                    If _Fila.Item("apellido2") IsNot DBNull.Value Then
                        _item.apellido2 = _Fila.Item("apellido2")
                    End If
                    If _Fila.Item("nombre2") IsNot DBNull.Value Then
                        _item.nombre2 = _Fila.Item("nombre2")
                    End If
                    If _Fila.Item("mail2") IsNot DBNull.Value Then
                        _item.mail2 = _Fila.Item("mail2")
                    End If
                    ' Every row becomes its own item; rows of the same client are not merged.
                    _coll.Add(_item)
                Next
            End If

            ' Returning inside Using still disposes the command on exit.
            Return _coll
        End Using
    End Function
End Class
