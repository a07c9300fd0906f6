Imports MySql.Data.MySqlClient

Namespace Global.modEntities

    ''' <summary>
    ''' A row of the table entidad: a person or organisation (client, supplier, user, ...) with its
    ''' address, documents, phones and mails.
    ''' </summary>
    Public Class entidad
        Inherits EntidadBase

        ''' <summary>
        ''' Holds a person or organisation row and derives its display texts from related rows:
        ''' town, client, user, suppliers, phones, mails and caracteristicas. Each related row or
        ''' list loads into a backing field on first read and is kept there. Its setter lets a
        ''' caller hand in rows it has already loaded. The text properties are rebuilt from those
        ''' lists on every read. vCantFacturasVentaCliente queries the invoices on every read.
        ''' </summary>
        Public Property id As Integer
        Public Property apellido As String = ""
        Public Property nombre As String = ""
        Public Property domicilio As String = ""
        Public Property localidad_id As Integer
        Public Property tipo_documento As String = ""
        Public Property nro_documento As Long
        Public Property cuil As String = ""
        Public Property iva As String = ""
        Public Property sexo As String = ""
        Public Property estado_civil As String = ""
        Public Property fecha_nacimiento As Date
        Public Property mail As String = ""
        Public Property baja As Boolean

        ''' <summary>Apellido and nombre as "apellido, nombre", or the one that is set.</summary>
        Public ReadOnly Property ApeyNom As String
            Get
                ' If guards Nothing before Trim. With apellido "X" and nombre "Y" the result is
                ' "X, Y"; with only one of them set, it is that one alone; with neither set, it is
                ' "".
                Dim a = If(apellido, "").Trim, n = If(nombre, "").Trim
                If a <> "" AndAlso n <> "" Then Return a & ", " & n
                Return a & n
            End Get
        End Property

        ''' <summary>
        ''' The same text as ApeyNom; AyN below is another alias of it.
        ''' </summary>
        Public ReadOnly Property v_fullName As String
            Get
                Return ApeyNom
            End Get
        End Property

        Public ReadOnly Property AyN As String
            Get
                Return ApeyNom
            End Get
        End Property

        ''' <summary>The CUIT/CUIL when set, else the document number.</summary>
        Public ReadOnly Property cuitOdni As String
            Get
                ' A cuil made only of spaces counts as unset; the cuil that is used is returned
                ' trimmed.
                If Not String.IsNullOrWhiteSpace(cuil) Then Return cuil.Trim
                ' A document number of 0 gives "" rather than "0".
                Return If(nro_documento > 0, nro_documento.ToString, "")
            End Get
        End Property

        Public Property Localidad As localidad
            Get
                ' When no localidad row matches localidad_id, an empty localidad is kept instead.
                ' This getter therefore does not return Nothing, and vLocalidad and vProvincia
                ' read its members directly.
                If _Localidad Is Nothing Then _Localidad = If(PorId(Of localidad)(ClsVariablesSesion.Instancia.getConn, "localidad", localidad_id), New localidad)
                Return _Localidad
            End Get
            Set(value As localidad)
                _Localidad = value
            End Set
        End Property
        Private _Localidad As localidad

        Public ReadOnly Property vLocalidad As String
            Get
                Return Localidad.nombre
            End Get
        End Property

        Public ReadOnly Property vProvincia As String
            Get
                Return Localidad.v_provincia
            End Get
        End Property

        ''' <summary>The client row of this entity (an empty one when it is no client).</summary>
        Public Property Cliente As cliente
            Get
                ' Only a saved entity (id above 0) is looked up. The first matching cliente is
                ' kept, or an empty one when none matches. While id is 0 the property stays
                ' Nothing.
                If _Cliente Is Nothing AndAlso id > 0 Then _Cliente = If(modEntities.cliente.FillListByClienteIds(New List(Of Integer) From {id}, ClsVariablesSesion.Instancia.getConn).FirstOrDefault, New cliente)
                Return _Cliente
            End Get
            Set(value As cliente)
                _Cliente = value
            End Set
        End Property
        Private _Cliente As cliente

        ''' <summary>The user whose entity this is (an empty one when none).</summary>
        Public Property Usuario As usuario
            Get
                ' Follows the same rule as Cliente: it is looked up only for an id above 0, an
                ' empty usuario is kept when none is found, and it stays Nothing while id is 0.
                If _Usuario Is Nothing AndAlso id > 0 Then _Usuario = If(PorId(Of usuario)(ClsVariablesSesion.Instancia.getConn, "usuario", id, "entidad_id"), New usuario)
                Return _Usuario
            End Get
            Set(value As usuario)
                _Usuario = value
            End Set
        End Property
        Private _Usuario As usuario

        Public Property lst_Proveedor As List(Of proveedor)
            Get
                ' The list is read once and kept even when empty, so later reads reuse it. An
                ' unsaved entity queries with id 0.
                If _lst_Proveedor Is Nothing Then _lst_Proveedor = proveedor.FillListByEntidadIDS(New List(Of Integer) From {id}, ClsVariablesSesion.Instancia.getConn)
                Return _lst_Proveedor
            End Get
            Set(value As List(Of proveedor))
                _lst_Proveedor = value
            End Set
        End Property
        Private _lst_Proveedor As List(Of proveedor)

        Public Property lst_Telefono As List(Of telefono)
            Get
                ' Cached the same way as lst_Proveedor; every phone text below reads from this one
                ' list.
                If _lst_Telefono Is Nothing Then _lst_Telefono = telefono.FillListByEntidadIds(New List(Of Integer) From {id}, ClsVariablesSesion.Instancia.getConn)
                Return _lst_Telefono
            End Get
            Set(value As List(Of telefono))
                _lst_Telefono = value
            End Set
        End Property
        Private _lst_Telefono As List(Of telefono)

        Public Property lstMail As List(Of mail)
            Get
                ' Cached the same way; vFirstMail and v_FirstMail fall back to other values when
                ' this list is empty.
                If _lstMail Is Nothing Then _lstMail = modEntities.mail.FillListByEntidadIds(New List(Of Integer) From {id}, ClsVariablesSesion.Instancia.getConn)
                Return _lstMail
            End Get
            Set(value As List(Of mail))
                _lstMail = value
            End Set
        End Property
        Private _lstMail As List(Of mail)

        Public Property lstEntidadCaracteristica As List(Of entidad_caracteristica)
            Get
                If _lstEntidadCaracteristica Is Nothing Then _lstEntidadCaracteristica = entidad_caracteristica.FillListByEntidadIds(New List(Of Integer) From {id}, ClsVariablesSesion.Instancia.getConn)
                Return _lstEntidadCaracteristica
            End Get
            Set(value As List(Of entidad_caracteristica))
                _lstEntidadCaracteristica = value
            End Set
        End Property
        Private _lstEntidadCaracteristica As List(Of entidad_caracteristica)

        ''' <summary>The phones, one a line; only the LABORAL ones when Laboral.</summary>
        Public ReadOnly Property v_telefonos(Optional Laboral As Boolean = False) As String
            Get
                ' The LABORAL match is exact and case-sensitive, unlike the match in
                ' v_FirstTelefono. With Laboral False every phone is kept, in list order.
                Return String.Join(vbNewLine, lst_Telefono.Where(Function(t) Not Laboral OrElse t.tipo = "LABORAL").Select(Function(t) t.v_telefono))
            End Get
        End Property

        ''' <summary>The phones in one line.</summary>
        Public ReadOnly Property v_telefonosLinea As String
            Get
                Return String.Join(" - ", lst_Telefono.Select(Function(t) t.v_telefono))
            End Get
        End Property

        ''' <summary>The name, the address and town, and the phones, one a line (empty parts left out).</summary>
        Public ReadOnly Property ApeyNomDireccLocalidadTel As String
            Get
                ' Blank parts are dropped before joining, so an entity without a town gives only
                ' its street, with no trailing " - ".
                Dim Direccion = String.Join(" - ", {domicilio, Localidad.nombre}.Where(Function(x) Not String.IsNullOrWhiteSpace(x)))
                ' Without phones this part is "", and the join below drops it.
                Dim Tel = If(lst_Telefono.Any, "Tel.: " & v_telefonosLinea, "")
                ' Example: name "X, Y", domicilio "Calle 1", town "Z" and one phone "123" give
                ' three lines: "X, Y", "Calle 1 - Z" and "Tel.: 123".
                Return String.Join(vbNewLine, {ApeyNom, Direccion, Tel}.Where(Function(x) x <> ""))
            End Get
        End Property

        ''' <summary>The first phone of the type Tipo (of any type when Tipo is ""), or "".</summary>
        Public ReadOnly Property v_FirstTelefono(Optional Tipo As String = "") As String
            Get
                ' The type is compared ignoring case, so "laboral" also finds a LABORAL phone.
                Dim t = lst_Telefono.Find(Function(x) Tipo = "" OrElse String.Equals(x.tipo, Tipo, StringComparison.OrdinalIgnoreCase))
                Return If(t Is Nothing, "", t.v_telefono)
            End Get
        End Property

        ''' <summary>The default phone, else the first one, or "".</summary>
        Public ReadOnly Property v_FirstTelefonoPredeterminado As String
            Get
                ' The first phone marked predeterminado wins. Otherwise the list's first phone is
                ' used, and "" when there are no phones.
                Dim t = If(lst_Telefono.Find(Function(x) x.predeterminado), lst_Telefono.FirstOrDefault)
                Return If(t Is Nothing, "", t.v_telefono)
            End Get
        End Property

        ''' <summary>The first mail of the mail table; an empty one when there is none.</summary>
        Public ReadOnly Property vFirstMail As mail
            Get
                ' Never Nothing, so v_FirstMail can read v_email on the result directly.
                Return If(lstMail.FirstOrDefault, New mail)
            End Get
        End Property

        ''' <summary>The first mail address: of the mail table, else the column mail.</summary>
        Public ReadOnly Property v_FirstMail As String
            Get
                ' When the mail table has rows, the column mail is ignored. A Nothing column gives
                ' "".
                Return If(lstMail.Count = 0, If(mail, ""), vFirstMail.v_email)
            End Get
        End Property

        Public ReadOnly Property v_emails As String
            Get
                ' Repeated addresses appear once, in the order first seen.
                Return String.Join("; ", lstMail.Select(Function(m) m.v_email).Distinct)
            End Get
        End Property

        ''' <summary>Loads the row of the entity Id into this object.</summary>
        Public Sub FillByEntidad(Id As Integer, Conn As MySqlConnection)
            ' If no row matches, the object keeps its current values; otherwise Cargar writes the
            ' row's columns into this same instance.
            Dim Dt = Tabla(Conn, "SELECT * FROM entidad WHERE id = @p0", Id)
            If Dt.Rows.Count > 0 Then Cargar(Dt.Rows(0), Me)
        End Sub

        Public Shared Function FillListByEntidadIds(Ids As List(Of Integer), Conn As MySqlConnection) As List(Of entidad)
            Return Consultar(Of entidad)(Conn, "SELECT * FROM entidad WHERE id IN (@p0)", Ids)
        End Function

        Public Shared Function FillListByIDS(Ids As List(Of Integer), Conn As MySqlConnection) As List(Of entidad)
            ' Forwards its arguments unchanged to FillListByEntidadIds.
            Return FillListByEntidadIds(Ids, Conn)
        End Function

        ''' <summary>The sale invoices issued to the entity.</summary>
        Public ReadOnly Property vCantFacturasVentaCliente As Integer
            Get
                ' Counts every VENTA row of the entity, voided ones included, with one query on
                ' each read.
                Return CInt(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT COUNT(*) FROM factura WHERE entidad_id = @p0 AND tipo_factura = 'VENTA'", id))
            End Get
        End Property

    End Class

End Namespace
