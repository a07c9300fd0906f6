Namespace Global.modEntities

    ''' <summary>
    ''' The ERP's lookup lists, each read from its table the first time it is used and kept for the
    ''' session, and the enums the modules share.
    ''' </summary>
    Public Class ClsEnumerados

        ''' <summary>
        ''' One shared instance, so each cached list below is read once for everyone who uses
        ''' Instancia.
        ''' </summary>
        Public Shared Property Instancia As New ClsEnumerados

        ''' <summary>Who may see or change a parameter.</summary>
        Public Enum Acceso
            ''' <summary>
            ''' Only Usuario has an explicit value; the rest count on from it, Lectura 1 through
            ''' Solo_Desarrollo 19. Adding a member anywhere but the end renumbers every member
            ''' after it and changes what stored numbers mean.
            ''' </summary>
            Usuario = 0
            Lectura
            Solo_Lectura
            ''' <summary>
            ''' Solo_Lectura (2) and SoloLectura (3) are distinct members with distinct values.
            ''' </summary>
            SoloLectura
            Medio
            Avanzado
            Editar
            Administrador
            Reportes
            Venta
            Composicion_Comprobante
            Equipo
            Termitar
            Acceso_Restringuido
            EntrConfig
            NoUsuario
            Usuario_Final
            Sistema
            SoloSistema
            Solo_Desarrollo
        End Enum

        Public Enum TipoPDF
            ''' <summary>
            ''' Ninguno is 0, the default value of any TipoPDF variable or field left unset.
            ''' </summary>
            Ninguno = 0
        End Enum

        ''' <summary>Which products a price list shows.</summary>
        Public Enum Ee_Productos
            Todos = 0
            Con_stock = 1
        End Enum

        ''' <summary>
        ''' Maps a cache name to its loaded list. Values are Object because each entry holds a List
        ''' of a different entity type.
        ''' </summary>
        Private ReadOnly _Listas As New Dictionary(Of String, Object)

        ''' <summary>
        ''' Queries only on the first call for a given Nombre. Later calls return the stored list
        ''' and ignore Sql and Valores, so a list built from a session value keeps the rows of its
        ''' first call.
        ''' </summary>
        Private Function Lista(Of T As New)(ByVal Nombre As String, ByVal Sql As String, ByVal ParamArray Valores() As Object) As List(Of T)
            Dim L As Object = Nothing
            If Not _Listas.TryGetValue(Nombre, L) Then
                ' An empty result is stored like any other and is not queried again. If Consultar
                ' throws, nothing is stored and the next call retries.
                L = Mapeo.Consultar(Of T)(ClsVariablesSesion.Instancia.getConn, Sql, Valores)
                _Listas(Nombre) = L
            End If
            ' Every caller gets the same object, so changes one caller makes to it are seen by
            ' all. Using one Nombre with two different types fails this cast.
            Return DirectCast(L, List(Of T))
        End Function

        ''' <summary>Replaces a list; Nothing makes it be read again on its next use.</summary>
        Private Sub Guardar(ByVal Nombre As String, ByVal Valor As Object)
            ' Remove on a missing name does nothing, so clearing twice is harmless.
            If Valor Is Nothing Then _Listas.Remove(Nombre) Else _Listas(Nombre) = Valor
        End Sub

        Public ReadOnly Property lstVendedor As List(Of usuario)
            Get
                ' Built anew from the cached users on each call. Contains matches VENDEDOR
                ' anywhere in the upper-cased vRoles, as in "ADMIN,VENDEDOR".
                Return lst_Usuario.FindAll(Function(u) u.activo AndAlso u.vRoles.ToUpper.Contains("VENDEDOR"))
            End Get
        End Property

        Public ReadOnly Property lst_UsuariosActivos As List(Of usuario)
            Get
                ' Returns a new filtered list on each call, so adding to it does not change
                ' lst_Usuario.
                Return lst_Usuario.FindAll(Function(u) u.activo)
            End Get
        End Property

        ''' <summary>The branches of the session's company.</summary>
        Public ReadOnly Property lstSucursalesEnMiGrupo As List(Of sucursal)
            Get
                ' Reads the session branch on every call, unlike the cached lists, so it follows a
                ' change of branch.
                Return lst_Sucursal.FindAll(Function(s) s.empresa_id = ClsVariablesSesion.Instancia.Sucursal.empresa_id)
            End Get
        End Property

        ''' <summary>The operations of the table factura (its tipo_factura).</summary>
        Public ReadOnly Property lst_Factura_Operacion As List(Of String)
            Get
                ' A fresh list on each call. The first three are the sales operations that
                ' RptLibroIVAVentaCrossPrestamos filters on.
                Return New List(Of String) From {"VENTA", "NOTA DE CREDITO", "NOTA DE DEBITO", "COMPRA", "NC COMPRA", "ND COMPRA"}
            End Get
        End Property

        ''' <summary>What the lines of the promotions apply to (promocion_linea.aplicable).</summary>
        Public ReadOnly Property LstPromocionLineaAplicable As List(Of String)
            Get
                ' Not cached, so the query runs on every access. DISTINCT with IS NOT NULL yields
                ' each value once, sorted, as text taken from the first column.
                Return Mapeo.Tabla(ClsVariablesSesion.Instancia.getConn, "SELECT DISTINCT aplicable FROM promocion WHERE aplicable IS NOT NULL ORDER BY 1").
                    Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToList
            End Get
        End Property

        ''' <summary>The VAT rates, as id and text; the exempt rate (0) only when asked.</summary>
        Public Function get_lst_iva(ByVal IncluirExento As Boolean) As List(Of modFunciones.FuncUtiles.datoCadena)
            ' The rates are kept as text, so ids are strings such as "10.5" with no culture
            ' formatting.
            Dim Tasas = New List(Of String) From {"2.5", "5", "10.5", "21", "27"}
            ' With IncluirExento the list is 0, 2.5, 5, 10.5, 21, 27; without it, the list starts
            ' at 2.5.
            If IncluirExento Then Tasas.Insert(0, "0")
            ' Each rate becomes an entry such as id "21" and valor "21 %".
            Return Tasas.Select(Function(t) New modFunciones.FuncUtiles.datoCadena With {.id = t, .valor = t & " %"}).ToList
        End Function

        Public Property Cuentas As List(Of cuenta)
            Get
                ' Setting Cuentas replaces the cached list, and setting it to Nothing makes this
                ' getter query again.
                Return Lista(Of cuenta)("Cuentas", "SELECT * FROM cuenta ORDER BY id")
            End Get
            Set(value As List(Of cuenta))
                Guardar("Cuentas", value)
            End Set
        End Property

        Public Property Formas_Pago As List(Of forma_pago)
            Get
                Return Lista(Of forma_pago)("Formas_Pago", "SELECT * FROM forma_pago ORDER BY id")
            End Get
            Set(value As List(Of forma_pago))
                ' Replacing Formas_Pago does not touch lstConvenios, which caches its own copy of
                ' the CONVENIO rows.
                Guardar("Formas_Pago", value)
            End Set
        End Property

        Public ReadOnly Property Proveedor_Categorias As List(Of proveedor_categoria)
            Get
                ' Read-only cached lists such as this one have no setter, so nothing in this class
                ' clears them once they are loaded.
                Return Lista(Of proveedor_categoria)("Proveedor_Categorias", "SELECT * FROM proveedor_categoria ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstAfipTablas As List(Of afip_tablas)
            Get
                Return Lista(Of afip_tablas)("lstAfipTablas", "SELECT * FROM afip_tablas ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstCaja As List(Of caja)
            Get
                Return Lista(Of caja)("lstCaja", "SELECT * FROM caja ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstCentroCostos As List(Of centro_costo)
            Get
                Return Lista(Of centro_costo)("lstCentroCostos", "SELECT * FROM centro_costo ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstClienteCategoria As List(Of cliente_categoria)
            Get
                Return Lista(Of cliente_categoria)("lstClienteCategoria", "SELECT * FROM cliente_categoria ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstFactura As List(Of factura)
            Get
                ' Caches the whole factura table on first use. Rows written afterwards are not
                ' seen through this list, which has no setter to clear it.
                Return Lista(Of factura)("lstFactura", "SELECT * FROM factura ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstFormularioConfiguracion As List(Of formulario_configuracion)
            Get
                Return Lista(Of formulario_configuracion)("lstFormularioConfiguracion", "SELECT * FROM formulario_configuracion ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstGastoTipo As List(Of gasto_tipo)
            Get
                Return Lista(Of gasto_tipo)("lstGastoTipo", "SELECT * FROM gasto_tipo ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_Gasto_tipoTodos As List(Of gasto_tipo)
            Get
                ' Runs the same query as lstGastoTipo under a separate cache key, so the two are
                ' distinct list objects loaded by two queries.
                Return Lista(Of gasto_tipo)("lst_Gasto_tipoTodos", "SELECT * FROM gasto_tipo ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstListaPrecioActivas As List(Of lista_precio)
            Get
                ' NOT baja keeps only rows whose baja is false at load time. A list taken out of
                ' use after the first load stays in this cached copy.
                Return Lista(Of lista_precio)("lstListaPrecioActivas", "SELECT * FROM lista_precio WHERE NOT baja ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstLogCategoria As List(Of log_categoria)
            Get
                Return Lista(Of log_categoria)("lstLogCategoria", "SELECT * FROM log_categoria ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstMarca As List(Of marca)
            Get
                Return Lista(Of marca)("lstMarca", "SELECT * FROM marca ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstProcesoCat As List(Of proceso_cat)
            Get
                Return Lista(Of proceso_cat)("lstProcesoCat", "SELECT * FROM proceso_cat ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstPromocion As List(Of promocion)
            Get
                ' promocion and promocion_linea each get their own cache entry, while
                ' LstPromocionLineaAplicable queries on every access.
                Return Lista(Of promocion)("lstPromocion", "SELECT * FROM promocion ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstPromocionLinea As List(Of promocion_linea)
            Get
                Return Lista(Of promocion_linea)("lstPromocionLinea", "SELECT * FROM promocion_linea ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstPtoVta As List(Of pto_vta)
            Get
                Return Lista(Of pto_vta)("lstPtoVta", "SELECT * FROM pto_vta ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstPtoVtaSucursal As List(Of pto_vta)
            Get
                ' Cached by name only, so this holds the sale points of the branch active at first
                ' access, even if the session branch changes later.
                Return Lista(Of pto_vta)("lstPtoVtaSucursal", "SELECT * FROM pto_vta WHERE sucursal_id = @p0 ORDER BY id", ClsVariablesSesion.Instancia.Sucursal.id)
            End Get
        End Property

        Public ReadOnly Property lstReglaAplica As List(Of regla_aplica)
            Get
                Return Lista(Of regla_aplica)("lstReglaAplica", "SELECT * FROM regla_aplica ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstServicio As List(Of servicio)
            Get
                Return Lista(Of servicio)("lstServicio", "SELECT * FROM servicio ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstZona As List(Of zona)
            Get
                Return Lista(Of zona)("lstZona", "SELECT * FROM zona ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_Deposito As List(Of deposito)
            Get
                Return Lista(Of deposito)("lst_Deposito", "SELECT * FROM deposito ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_DepositoSucursal As List(Of deposito)
            Get
                ' Deposits are matched to the branch through their sector's sucursal_id.
                Return Lista(Of deposito)("lst_DepositoSucursal", "SELECT d.* FROM deposito d JOIN sector s ON s.id = d.sector_id WHERE s.sucursal_id = @p0 ORDER BY d.id", ClsVariablesSesion.Instancia.Sucursal.id)
            End Get
        End Property

        Public ReadOnly Property lst_GruposDepSucursal As List(Of grupo_dep)
            Get
                ' Like the other branch lists, fixed to the branch of its first call.
                Return Lista(Of grupo_dep)("lst_GruposDepSucursal", "SELECT * FROM grupo_dep WHERE sucursal_id = @p0 ORDER BY id", ClsVariablesSesion.Instancia.Sucursal.id)
            End Get
        End Property

        Public ReadOnly Property lst_DepositosGrupoSucursal As List(Of grupo_dep_deposito)
            Get
                ' Filters the deposit links through their group's branch, and is also cached by
                ' name only.
                Return Lista(Of grupo_dep_deposito)("lst_DepositosGrupoSucursal", "SELECT gd.* FROM grupo_dep_deposito gd JOIN grupo_dep g ON g.id = gd.grupo_dep_id WHERE g.sucursal_id = @p0 ORDER BY gd.id", ClsVariablesSesion.Instancia.Sucursal.id)
            End Get
        End Property

        Public ReadOnly Property lst_Moneda As List(Of moneda)
            Get
                ' Like the other lists here, ordered by id rather than by name.
                Return Lista(Of moneda)("lst_Moneda", "SELECT * FROM moneda ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_Propiedad As List(Of propiedad)
            Get
                Return Lista(Of propiedad)("lst_Propiedad", "SELECT * FROM propiedad ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_PropiedadActivas As List(Of propiedad)
            Get
                ' A second cached query on propiedad, separate from lst_Propiedad. A property
                ' marked baja after loading still appears in both copies.
                Return Lista(Of propiedad)("lst_PropiedadActivas", "SELECT * FROM propiedad WHERE NOT baja ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_PropiedadValor As List(Of propiedad_valor)
            Get
                Return Lista(Of propiedad_valor)("lst_PropiedadValor", "SELECT * FROM propiedad_valor ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_Rubro As List(Of rubro)
            Get
                Return Lista(Of rubro)("lst_Rubro", "SELECT * FROM rubro ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_Sector As List(Of sector)
            Get
                Return Lista(Of sector)("lst_Sector", "SELECT * FROM sector ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_Sucursal As List(Of sucursal)
            Get
                ' lst_Sucursal is the source of lstSucursalesEnMiGrupo, which filters this cached
                ' list on each call.
                Return Lista(Of sucursal)("lst_Sucursal", "SELECT * FROM sucursal ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_Usuario As List(Of usuario)
            Get
                ' usuario.CONSULTA must alias usuario as u and end where an ORDER BY may follow,
                ' because the clause is appended to it.
                Return Lista(Of usuario)("lst_Usuario", usuario.CONSULTA & " ORDER BY u.id")
            End Get
        End Property

        Public ReadOnly Property lst_banco_sucursal_cuenta As List(Of banco_sucursal_cuenta)
            Get
                Return Lista(Of banco_sucursal_cuenta)("lst_banco_sucursal_cuenta", "SELECT * FROM banco_sucursal_cuenta ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_impuesto As List(Of impuesto)
            Get
                Return Lista(Of impuesto)("lst_impuesto", "SELECT * FROM impuesto ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_tarjeta As List(Of tarjeta)
            Get
                ' The cards and their percepciones are cached apart, and neither reloads once
                ' read.
                Return Lista(Of tarjeta)("lst_tarjeta", "SELECT * FROM tarjeta ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_tarjeta_percepcion As List(Of tarjeta_percepcion)
            Get
                Return Lista(Of tarjeta_percepcion)("lst_tarjeta_percepcion", "SELECT * FROM tarjeta_percepcion ORDER BY id")
            End Get
        End Property

        Public Property lst_autorizacion As List(Of autorizacion)
            Get
                Return Lista(Of autorizacion)("lst_autorizacion", "SELECT * FROM autorizacion ORDER BY id")
            End Get
            Set(value As List(Of autorizacion))
                ' Setting Nothing drops the cached authorizations, so the next read sees the table
                ' again.
                Guardar("lst_autorizacion", value)
            End Set
        End Property

        Public ReadOnly Property lstCaracteristica As List(Of caracteristica)
            Get
                Return Lista(Of caracteristica)("lstCaracteristica", "SELECT * FROM caracteristica ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstTipoProductoCalculo As List(Of tipo_producto_calculo)
            Get
                Return Lista(Of tipo_producto_calculo)("lstTipoProductoCalculo", "SELECT * FROM tipo_producto_calculo ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstAyudaEconomicaTipo As List(Of ayuda_economica_tipo)
            Get
                Return Lista(Of ayuda_economica_tipo)("lstAyudaEconomicaTipo", "SELECT * FROM ayuda_economica_tipo ORDER BY id")
            End Get
        End Property

        ''' <summary>The agreements: the payment forms of type CONVENIO.</summary>
        Public ReadOnly Property lstConvenios As List(Of forma_pago)
            Get
                ' Has its own cache entry with a literal CONVENIO filter and is read independently
                ' of Formas_Pago.
                Return Lista(Of forma_pago)("lstConvenios", "SELECT * FROM forma_pago WHERE tipo = 'CONVENIO' ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstFornituras As List(Of fornitura)
            Get
                Return Lista(Of fornitura)("lstFornituras", "SELECT * FROM fornitura ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lstTrabajoCategoriaActivas As List(Of trabajo_categoria)
            Get
                ' NOT baja is applied at load time only, as in the other Activas lists.
                Return Lista(Of trabajo_categoria)("lstTrabajoCategoriaActivas", "SELECT * FROM trabajo_categoria WHERE NOT baja ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_PlanesFinanciacion As List(Of plan_financiacion)
            Get
                Return Lista(Of plan_financiacion)("lst_PlanesFinanciacion", "SELECT * FROM plan_financiacion ORDER BY id")
            End Get
        End Property

        ''' <summary>The accounts of the bank branches, which name the branches (banco_sucursal_id).</summary>
        Public ReadOnly Property lst_banco_sucursal As List(Of banco_sucursal_cuenta)
            Get
                ' Returns the very object cached for lst_banco_sucursal_cuenta, so both properties
                ' share one list.
                Return lst_banco_sucursal_cuenta
            End Get
        End Property

        Public ReadOnly Property lstCaracteristicaActivas As List(Of caracteristica)
            Get
                ' A separate cached subset of caracteristica, loaded apart from lstCaracteristica
                ' rather than derived from it.
                Return Lista(Of caracteristica)("lstCaracteristicaActivas", "SELECT * FROM caracteristica WHERE NOT baja ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_RolRestriccion As List(Of rol_restriccion)
            Get
                Return Lista(Of rol_restriccion)("lst_RolRestriccion", "SELECT * FROM rol_restriccion ORDER BY id")
            End Get
        End Property

        Public ReadOnly Property lst_RolRestriccionLinea As List(Of rol_restriccion_linea)
            Get
                ' Read once, like its parent rol_restriccion list. Neither has a setter, so both
                ' stay as first loaded.
                Return Lista(Of rol_restriccion_linea)("lst_RolRestriccionLinea", "SELECT * FROM rol_restriccion_linea ORDER BY id")
            End Get
        End Property

    End Class

End Namespace
