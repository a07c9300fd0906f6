Namespace Global.modEntities

    ''' <summary>A row of the table sucursal: a branch of a company.</summary>
    Public Class sucursal
        Inherits EntidadBase

        Public Property id As Integer
        Public Property empresa_id As Integer
        Public Property entidad_id As Integer
        Public Property localidad_id As Integer
        Public Property nombre As String
        Public Property descripcion As String
        Public Property nro As Integer
        Public Property direccion As String
        Public Property telefono As String
        Public Property celular As String
        Public Property activa As Boolean
        Public Property conciliada As Boolean
        Public Property marca As String
        Public Property sucursal_sub_id As Integer
        Public Property prod_serv_trab As Boolean
        Public Property pic_header_reporte As Byte()
        Public Property pic_header_report_full As Byte()
        Public Property pic_icon As Byte()

        Public Shared Function GetById(ByVal id As Integer) As sucursal
            Return Mapeo.PorId(Of sucursal)(ClsVariablesSesion.Instancia.getConn, "sucursal", id)
        End Function

        ''' <summary>Binds a combo to the branches (by nombre and id): those of the session's company or of all, active only or all, with "(TODAS)" first when asked.</summary>
        Public Shared Sub SetComboBox(ByVal Combo As ComboBox, ByVal TodasLasEmpresas As Boolean, ByVal IncluirTodas As Boolean, ByVal SoloActivas As Boolean)
            ' A branch passes when every company is asked for or it is the session company's, and
            ' when it is active or inactive ones are allowed; for example, SoloActivas False keeps
            ' inactive branches.
            Dim Lista = ClsEnumerados.Instancia.lst_Sucursal.FindAll(Function(s) (TodasLasEmpresas OrElse s.empresa_id = ClsVariablesSesion.Instancia.Empresa.id) AndAlso (s.activa OrElse Not SoloActivas)).
                OrderBy(Function(s) s.nombre).ToList
            ' Inserted after sorting so it stays first; its id is the Integer default, 0.
            If IncluirTodas Then Lista.Insert(0, New sucursal With {.nombre = "(TODAS)"})
            ' Both members are set before DataSource so the binding uses nombre and id from the
            ' start rather than the items' ToString.
            Combo.DisplayMember = "nombre"
            Combo.ValueMember = "id"
            Combo.DataSource = Lista
        End Sub

        Private _Empresa As empresa

        Public ReadOnly Property Empresa As empresa
            Get
                ' The lookup result is kept, but if no company is found Nothing stays cached and
                ' the next read queries again; v_EmpresaNombre copes with that Nothing.
                If _Empresa Is Nothing Then _Empresa = Mapeo.PorId(Of empresa)(ClsVariablesSesion.Instancia.getConn, "empresa", empresa_id)
                Return _Empresa
            End Get
        End Property

        Private _Entidad As entidad

        Public ReadOnly Property Entidad As entidad
            Get
                Return Referencia(_Entidad, "entidad", entidad_id)
            End Get
        End Property

        Private _Localidad As localidad

        Public ReadOnly Property Localidad As localidad
            Get
                Return Mapeo.Referencia(_Localidad, "localidad", localidad_id)
            End Get
        End Property

        Private _lst_UsuarioSucursal As List(Of usuario_sucursal)

        Public ReadOnly Property lst_UsuarioSucursal As List(Of usuario_sucursal)
            Get
                If _lst_UsuarioSucursal Is Nothing Then
                    ' Queried on the first read and then kept, so rows added to usuario_sucursal
                    ' later do not show on this instance.
                    _lst_UsuarioSucursal = Mapeo.Consultar(Of usuario_sucursal)(ClsVariablesSesion.Instancia.getConn, "SELECT * FROM usuario_sucursal WHERE sucursal_id = @p0", id)
                End If
                Return _lst_UsuarioSucursal
            End Get
        End Property

        Public ReadOnly Property v_EmpresaNombre As String
            Get
                ' Gives "" when the company is not found or its razonsocial is Nothing.
                Return If(Empresa?.razonsocial, "")
            End Get
        End Property

        ''' <summary>The company's name and the branch's, as the given SQL joins them.</summary>
        Public ReadOnly Property v_EmpresaSucursal As String
            Get
                ' Without a company name the result starts with a space, for example " Centro".
                Return v_EmpresaNombre & " " & nombre
            End Get
        End Property

        Public ReadOnly Property v_NombreLocalidad As String
            Get
                ' Queries on every read instead of going through Localidad; the If only turns a
                ' Nothing result into "".
                Return If(Mapeo.Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT nombre FROM localidad WHERE id = @p0", localidad_id), "").ToString
            End Get
        End Property

        ''' <summary>The branch's number with four digits, as it leads the numbers of its documents.</summary>
        Public ReadOnly Property vPrefijo As String
            Get
                ' For example, nro 7 gives "0007", while numbers above 9999 keep all their digits.
                Return nro.ToString("0000")
            End Get
        End Property

        ''' <summary>The ids of the branch's deposits (through their sectors), separated by commas.</summary>
        Public ReadOnly Property StringIdsDeposito As String
            Get
                ' Deposits hang from sectors and sectors from branches, so the join reaches this
                ' branch's deposits through sector_id.
                Dim Ids = Mapeo.Tabla(ClsVariablesSesion.Instancia.getConn, "SELECT d.id FROM deposito d JOIN sector s ON s.id = d.sector_id WHERE s.sucursal_id = @p0", id).
                    Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToList
                ' The result is never empty: no deposits gives "0", and ids 3 and 8 give "3,8".
                Return If(Ids.Count = 0, "0", String.Join(",", Ids))
            End Get
        End Property

    End Class

End Namespace
