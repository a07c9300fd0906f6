' Carries one row of a client profession report, with profession and celebration date alongside
' the contact fields, and fetches the rows for it. Text compare makes the string comparisons here
' ignore case. String properties return trimmed stored values. AyN and CodyNro are computed from
' them when read, so their setters leave the result unchanged. FillListByProfesion passes the date
' range and session connection to oClienteProfesion.
Option Compare Text
Imports modEntities

Public Class oRptClienteProfesion
    Property id As Integer
    Private _apellido As String
    ''' <summary>
    ''' Trim on an unset backing field throws NullReferenceException, so each trimmed property must
    ''' be assigned before it is read.
    ''' </summary>
    Property apellido As String
        Get
            Return _apellido.Trim
        End Get
        Set(value As String)
            _apellido = value
        End Set
    End Property

    Private _nombre As String
    Property nombre As String
        Get
            Return _nombre.Trim
        End Get
        Set(value As String)
            _nombre = value
        End Set
    End Property

    Private _mail As String
    Property mail As String
        Get
            Return _mail.Trim
        End Get
        Set(value As String)
            _mail = value
        End Set
    End Property

    Private _tipo As String
    Property tipo As String
        Get
            Return _tipo.Trim
        End Get
        Set(value As String)
            _tipo = value
        End Set
    End Property

    Private _cod_area As String
    Property cod_area As String
        Get
            Return _cod_area.Trim
        End Get
        Set(value As String)
            _cod_area = value
        End Set
    End Property

    Private _numero As String
    Property numero As String
        Get
            Return _numero.Trim
        End Get
        Set(value As String)
            _numero = value
        End Set
    End Property

    Private _horario_manana As String
    Property horario_manana As String
        Get
            Return _horario_manana.Trim
        End Get
        Set(value As String)
            _horario_manana = value
        End Set
    End Property

    Private _horario_tarde As String
    Property horario_tarde As String
        Get
            Return _horario_tarde.Trim
        End Get
        Set(value As String)
            _horario_tarde = value
        End Set
    End Property

    Private _AyN As String
    Property AyN As String
        Get
            ' Surname comes first, so " A " and "B" give "A, B".
            Return apellido & ", " & nombre
        End Get
        Set(value As String)
            Me._AyN = value
        End Set
    End Property

    Private _CodyNro As String
    Property CodyNro As String
        Get
            ' When both parts are present, an area code made only of zeros counts as absent, e.g.
            ' "0" and "4123456" give "4123456".
            If cod_area <> vbNullString And numero <> vbNullString Then
                If cod_area.Trim("0"c) = "" Then
                    Return numero
                Else
                    Return cod_area & "-" & numero
                End If
            ElseIf cod_area = vbNullString And numero <> vbNullString Then
                Return numero
            ElseIf cod_area <> vbNullString And numero = vbNullString Then
                ' The all-zero check does not run on this path, so an area code of "0" with no
                ' number is returned as "0".
                Return cod_area
            Else
                Return ""
            End If
        End Get
        Set(value As String)
            _CodyNro = value
        End Set
    End Property


    Private _profesion As String
    Property profesion As String
        Get
            Return _profesion.Trim
        End Get
        Set(value As String)
            _profesion = value
        End Set
    End Property

    Property fecha_celebracion As Date

    ''' <summary>
    ''' Uses only session state, and the list comes straight from
    ''' oClienteProfesion.FillListByProfesion for the given range.
    ''' </summary>
    Public Function FillListByProfesion(ByVal fecha1 As Date, ByVal fecha2 As Date) As List(Of oClienteProfesion)
        With ClsVariablesSesion.Instancia
            Dim res = oClienteProfesion.FillListByProfesion(.getConn, fecha1, fecha2)
            Return res
        End With
    End Function

End Class
