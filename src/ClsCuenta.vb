' Keeps the account, payment method, currency and journal-line state that the accounting screens
' edit, and saves it through the connection and transaction that getConn and gettrn return. Every
' property creates an empty object or list the first time it is read. The chart of accounts is
' read from the shared ClsEnumerados.Instancia cache and built as an indented flat list or as
' WinForms tree nodes by following madre_id links down from 0. The Persistir methods write the
' current entity and mirror its inserts and deletes in the cached lists. PersistirAsiento creates
' a proceso and posts lstLibroDiario once for each distinct currency. Option Compare Text makes
' every =, <> and Like string comparison here case-insensitive, so an EstadoFila of "d" counts as
' a delete.
Option Compare Text
Imports modEntities
Public Class ClsCuenta
	Inherits ClsMain
	''' <summary>
	''' The account that Persistir_Cuenta saves; callers fill it through the Cuenta property before
	''' saving.
	''' </summary>
	Private _cuenta As cuenta
	Private _MonedaCompra As forma_pago
	Private _MonedaPago As forma_pago
	Private _Forma_pago As forma_pago
	Private _Moneda As moneda
	Private _MonedaDenominacion As npJsonMonedaDenominaciones.Denominacion
	Private _LibroDiario As libro_diario

	Private _Formas_pago As List(Of forma_pago)
	Private _Cuentas As List(Of cuenta)
	Private _CuentasModif As List(Of cuenta)
	Private _Monedas As List(Of moneda)
	Private _lstLibroDiario As List(Of libro_diario)
	Private _lstLibroDiarioReg As List(Of libro_diario)
	Private _lstBlkCuentas As List(Of cuenta)

#Region "Contructores"
	Public Sub New()
	End Sub
#End Region
	''' <summary>
	''' Each property getter below replaces a Nothing field with a new empty object or list, so
	''' reads never return Nothing. Setting a property to Nothing makes the next read build a fresh
	''' one, and CargarGrillaConCtaCaja relies on that.
	''' </summary>
	Public Property Moneda() As moneda
		Get
			If _Moneda Is Nothing Then
				_Moneda = New moneda
			End If
			Return _Moneda
		End Get
		Set(value As moneda)
			_Moneda = value
		End Set
	End Property
	Public Property LibroDiario() As libro_diario
		Get
			If _LibroDiario Is Nothing Then
				_LibroDiario = New libro_diario
			End If
			Return _LibroDiario
		End Get
		Set(value As libro_diario)
			_LibroDiario = value
		End Set
	End Property
	Public Property Forma_pago() As forma_pago
		Get
			If _Forma_pago Is Nothing Then
				_Forma_pago = New forma_pago
			End If
			Return _Forma_pago
		End Get
		Set(value As forma_pago)
			_Forma_pago = value
		End Set
	End Property

	Public Property Cuenta() As cuenta
		Get
			If _cuenta Is Nothing Then
				_cuenta = New cuenta
			End If
			Return _cuenta
		End Get
		Set(value As cuenta)
			_cuenta = value
		End Set
	End Property

	Public Property MonedaCompra() As forma_pago
		Get
			If _MonedaCompra Is Nothing Then
				_MonedaCompra = New forma_pago
			End If
			Return _MonedaCompra
		End Get
		Set(value As forma_pago)
			_MonedaCompra = value
		End Set
	End Property
	Public Property MonedaPago() As forma_pago
		Get
			If _MonedaPago Is Nothing Then
				_MonedaPago = New forma_pago
			End If
			Return _MonedaPago
		End Get
		Set(value As forma_pago)
			_MonedaPago = value
		End Set
	End Property
	Public Property MonedaDenominacion() As npJsonMonedaDenominaciones.Denominacion
		Get
			If _MonedaDenominacion Is Nothing Then
				_MonedaDenominacion = New npJsonMonedaDenominaciones.Denominacion
			End If
			Return _MonedaDenominacion
		End Get
		Set(value As npJsonMonedaDenominaciones.Denominacion)
			_MonedaDenominacion = value
		End Set
	End Property


	Public Property lstLibroDiario() As List(Of libro_diario)
		Get
			If _lstLibroDiario Is Nothing Then
				_lstLibroDiario = New List(Of libro_diario)
			End If
			Return _lstLibroDiario
		End Get
		Set(value As List(Of libro_diario))
			_lstLibroDiario = value
		End Set
	End Property
	Public Property lstLibroDiarioReg() As List(Of libro_diario)
		Get
			If _lstLibroDiarioReg Is Nothing Then
				_lstLibroDiarioReg = New List(Of libro_diario)
			End If
			Return _lstLibroDiarioReg
		End Get
		Set(value As List(Of libro_diario))
			_lstLibroDiarioReg = value
		End Set
	End Property

	Public Property Monedas() As List(Of moneda)
		Get
			If _Monedas Is Nothing Then
				_Monedas = New List(Of moneda)
			End If
			Return _Monedas
		End Get
		Set(value As List(Of moneda))
			_Monedas = value
		End Set
	End Property

	Public Property CuentasModif() As List(Of cuenta)
		Get
			If _CuentasModif Is Nothing Then
				_CuentasModif = New List(Of cuenta)
				Dim CtaCero As New cuenta
				CtaCero.DescripcionModif = "TODOS"
				_CuentasModif.Add(CtaCero)
				_CuentasModif.AddRange(getArbolCuentas(0, ""))
			End If
			Return _CuentasModif
		End Get
		Set(value As List(Of cuenta))
			_CuentasModif = value
		End Set
	End Property

	Public Property Cuentas() As List(Of cuenta)
		Get
			If _Cuentas Is Nothing Then
				_Cuentas = New List(Of cuenta)
			End If
			Return _Cuentas
		End Get
		Set(value As List(Of cuenta))
			_Cuentas = value
		End Set
	End Property

	''' <summary>
	''' Copies the cached payment methods sorted by orden. PersistirFormaPago adds to and removes
	''' from this copy, not from the cache list.
	''' </summary>
	Public Property Formas_pago() As List(Of forma_pago)
		Get
			If _Formas_pago Is Nothing Then
				_Formas_pago = New List(Of forma_pago)
				_Formas_pago = (From f In ClsEnumerados.Instancia.Formas_Pago Order By f.orden).ToList
			End If
			Return _Formas_pago
		End Get
		Set(value As List(Of forma_pago))
			_Formas_pago = value
		End Set
	End Property

	Public Property lstBlkCuentas() As List(Of cuenta)
		Get
			If _lstBlkCuentas Is Nothing Then
				_lstBlkCuentas = New List(Of cuenta)
			End If
			Return _lstBlkCuentas
		End Get
		Set(value As List(Of cuenta))
			_lstBlkCuentas = value
		End Set
	End Property

	''' <summary>
	''' Walks the tree depth-first, so each account is followed at once by all its descendants.
	''' Example: account 10 "Activo" with child 11 "Caja" yields "Activo" and then "Activo -&gt;
	''' Caja". The label is written onto the cached cuenta objects themselves. The madre_id links
	''' must form a tree; a loop among them would recurse without end.
	''' </summary>
	Public Function getArbolCuentas(ByVal Id As Integer, ByVal Separador As String) As List(Of cuenta)
		Dim lst As New List(Of cuenta)
		For Each ctaHija In (From x In ClsEnumerados.Instancia.Cuentas Where x.madre_id = Id).ToList
			ctaHija.DescripcionModif = Separador & ctaHija.descripcion
			lst.Add(ctaHija)
			lst.AddRange(getArbolCuentas(ctaHija.id, ctaHija.DescripcionModif & " -> "))
		Next
		Return lst
	End Function
	''' <summary>
	''' Appends root accounts (madre_id 0) to the existing nodes without clearing them; each node's
	''' Tag holds its cuenta, which crearHijos and the search methods read back.
	''' </summary>
	Public Sub ArmarArbolCuentas(TrV As Windows.Forms.TreeView)
		Dim n As Windows.Forms.TreeNode
		For Each objeto In (From x In ClsEnumerados.Instancia.Cuentas Where x.madre_id = 0).ToList
			n = New Windows.Forms.TreeNode
			n.Tag = objeto
			n.Text = objeto.v_IdDescripcion
			TrV.Nodes.Add(n)
			crearHijos(n)
		Next
	End Sub
	Private Sub crearHijos(ByVal nodoPadre As Windows.Forms.TreeNode)
		Dim Child As New Windows.Forms.TreeNode
		' The madre_id > 0 condition means a parent whose id is 0 gets no children, so the root
		' accounts are never nested under a node again.
		For Each objeto In (From x In ClsEnumerados.Instancia.Cuentas Where x.madre_id = CType(nodoPadre.Tag, cuenta).id And x.madre_id > 0).ToList
			Child = nodoPadre.Nodes.Add(objeto.v_IdDescripcion)
			Child.Tag = objeto
			crearHijos(Child)
		Next
	End Sub

	''' <summary>
	''' Only checked leaf nodes are returned. A checked parent adds nothing by itself: a checked
	''' parent with two unchecked children gives an empty list.
	''' </summary>
	Public Function getCuentasSeleccionadas(TrV As Windows.Forms.TreeView) As List(Of cuenta)
		Dim lst As New List(Of cuenta)
		For Each Nodo As Windows.Forms.TreeNode In TrV.Nodes
			lst.AddRange(getCuentasSeleccionadas(Nodo))
		Next
		Return lst
	End Function
	Private Function getCuentasSeleccionadas(n As Windows.Forms.TreeNode) As List(Of cuenta)
		Dim lst As New List(Of cuenta)
		If n.Nodes.Count = 0 Then
			If n.Checked Then
				lst.Add(CType(n.Tag, cuenta))
			End If
		Else
			For Each sNode As Windows.Forms.TreeNode In n.Nodes
				lst.AddRange(getCuentasSeleccionadas(sNode))
			Next
		End If
		Return lst
	End Function

	''' <summary>
	''' Does a depth-first search for the first node whose id contains texto or whose description
	''' contains it ignoring case, skipping accounts already in lstBlkCuentas. Each hit is added to
	''' that list, so repeated calls with the same text step on to the next match. It returns
	''' Nothing once all matches are used up, and clearing lstBlkCuentas starts over.
	''' </summary>
	Public Function EncontrarCuenta(ByVal texto As String, TrV As Windows.Forms.TreeView, Optional nodoInicial As System.Windows.Forms.TreeNode = Nothing) As System.Windows.Forms.TreeNode
		Dim Encontrado As Windows.Forms.TreeNode
		For Each Nodo As Windows.Forms.TreeNode In TrV.Nodes
			Encontrado = EncontrarCuenta(texto, Nodo)
			If Not Encontrado Is Nothing Then
				Return Encontrado
			End If
		Next
		Return Nothing
	End Function
	Private Function EncontrarCuenta(ByVal texto As String, n As Windows.Forms.TreeNode, Optional nodoInicial As System.Windows.Forms.TreeNode = Nothing) As System.Windows.Forms.TreeNode
		Dim c As cuenta = (CType(n.Tag, cuenta))
		' The id test is a substring test: "1" matches ids 1, 10 and 21. An account that was
		' already returned is skipped, but its children are still searched below.
		If (c.id.ToString.Contains(texto) = True Or c.descripcion.ToLower.Contains(texto.ToLower) = True) AndAlso Not (lstBlkCuentas.Exists(Function(x) x.id = c.id)) Then
			lstBlkCuentas.Add(CType(n.Tag, cuenta))
			Return n
		End If
		Dim Encontrado As Windows.Forms.TreeNode
		For Each sNode As Windows.Forms.TreeNode In n.Nodes
			Encontrado = EncontrarCuenta(texto, sNode)
			If Not Encontrado Is Nothing Then
				Return Encontrado
			End If
		Next
		Return Nothing
	End Function

	''' <summary>
	''' Replaces Monedas with every currency except the current Moneda, plus a "(sin dependencia)"
	''' placeholder with no id set. The list is sorted by orden and then by id.
	''' </summary>
	Public Function getMonedasDepende() As List(Of moneda)
		Dim SinDependencia = New moneda
		SinDependencia.nombre = "(sin dependencia)"
		Me.Monedas = (From m In ClsEnumerados.Instancia.lst_Moneda Where m.id <> Me.Moneda.id).ToList
		Me.Monedas.Add(SinDependencia)
		Return (From m In Me.Monedas Order By m.orden, m.id).ToList
	End Function

	''' <summary>
	''' Same as getMonedasDepende, but it offers only currencies whose moneda_base_id is 0, i.e.
	''' currencies that do not depend on another one.
	''' </summary>
	Public Function getMonedasBase() As List(Of moneda)
		Dim SinDependencia = New moneda
		SinDependencia.nombre = "(es una moneda base)"
		Me.Monedas = (From m In ClsEnumerados.Instancia.lst_Moneda Where m.id <> Me.Moneda.id And m.moneda_base_id = 0).ToList
		Me.Monedas.Add(SinDependencia)
		Return (From m In Me.Monedas Order By m.orden, m.id).ToList
	End Function

	Public Function FormasDePago() As List(Of forma_pago)
		Return ClsEnumerados.Instancia.Formas_Pago
	End Function

	''' <summary>
	''' An "I" row is inserted whatever its id, and its new id is stored. Any other row is changed
	''' only when its id is above 0: "D" deletes it and anything else updates it. The shared cache
	''' follows inserts and deletes. Nothing is committed here, so the caller owns the transaction.
	''' </summary>
	Public Sub Persistir_Cuenta()
		With Cuenta
			If .EstadoFila = "I" Then
				.id = .Insert(getConn, gettrn)
				ClsEnumerados.Instancia.Cuentas.Add(Cuenta)
			ElseIf .id > 0 Then
				If .EstadoFila = "D" Then
					.Delete(getConn, gettrn)
					ClsEnumerados.Instancia.Cuentas.Remove(Cuenta)
				Else
					.Update(getConn, gettrn)
				End If
			End If
		End With
	End Sub

	''' <summary>
	''' Both filters are combined with AND when given; with neither, every cached account is
	''' returned. The id filter is a substring test, so 12 matches 12, 112 and 120.
	''' </summary>
	Public Function Find_Cuenta(Optional ByVal cuenta_id As Integer = 0, Optional ByVal desc As String = "") As List(Of cuenta)
		Dim Lst As New List(Of cuenta)
		If cuenta_id <> 0 And desc <> "" Then
			Lst = (From c In ClsEnumerados.Instancia.Cuentas Where c.id.ToString.Contains(cuenta_id.ToString) And c.descripcion.ToUpper.Contains(desc.ToUpper)).ToList
		ElseIf cuenta_id = 0 And desc <> "" Then
			Lst = (From c In ClsEnumerados.Instancia.Cuentas Where c.descripcion.ToUpper.Contains(desc.ToUpper)).ToList
		ElseIf cuenta_id <> 0 And desc = "" Then
			Lst = (From c In ClsEnumerados.Instancia.Cuentas Where c.id.ToString.Contains(cuenta_id.ToString)).ToList
		Else
			Lst = (From c In ClsEnumerados.Instancia.Cuentas).ToList
		End If
		Return Lst
	End Function

	Public Sub PersistirFormaPago()
		With Forma_pago
			' Branch links are deleted and then rebuilt from lst_forma_pago_sucursal on every
			' save that does not delete the method, so that list must hold the full set. The rebuild runs after the insert, so
			' new methods get their new id.
			.DeleteFormaPagoSucursal(getConn, gettrn)
			' An id of 0 marks a new method; it is inserted and added to the local Formas_pago
			' copy.
			If .id = 0 Then
				.id = .Insert(getConn, gettrn)
				Formas_pago.Add(Forma_pago)
			ElseIf .id > 0 Then
				If .EstadoFila = "D" Then
					.Delete(getConn, gettrn)
					Formas_pago.Remove(Forma_pago)
				Else
					.Update(getConn, gettrn)
				End If
			End If
			' When the method was deleted, its branch links were already removed above and are not
			' rebuilt.
			If .EstadoFila <> "D" Then
				For Each fps As forma_pago_sucursal In .lst_forma_pago_sucursal
					fps.forma_pago_id = .id
					fps.Insert(getConn, gettrn)
				Next
			End If
		End With
	End Sub

	Public Sub PersistirMoneda()
		With Moneda
			If .id = 0 Then
				.id = .Insert(getConn, gettrn)
				Monedas.Add(Moneda)
			ElseIf .id > 0 Then
				If .EstadoFila = "D" Then
					.Delete(getConn, gettrn)
					Monedas.Remove(Moneda)
				Else
					.Update(getConn, gettrn)
				End If
			End If
			' A history row with the current cotizacion and the session user is written after
			' every save, deletes included. After an insert it carries the new id.
			Dim MH As New moneda_historico
			MH.moneda_id = .id
			MH.cotizacion = .cotizacion
			MH.usuario_id = CType(ClsVariablesSesion.Instancia.Usuario, entidad).id
			MH.Insert(getConn, gettrn)
		End With
	End Sub

	''' <summary>
	''' Searches by number as a prefix of the id: 12 matches 12, 120 and 1234.
	''' </summary>
	Public Sub FindCuentas(ByVal NroCuenta As Integer)
		FindCuentas("", NroCuenta.ToString)
	End Sub

	Public Sub FindCuentas(ByVal Descripcion As String)
		FindCuentas(Descripcion, "")
	End Sub

	''' <summary>
	''' A non-empty description takes precedence, so NroCuenta is ignored when both are given.
	''' </summary>
	Public Sub FindCuentas(ByVal Descripcion As String, ByVal NroCuenta As String)
		If Descripcion.Length > 0 Then
			Cuentas = (From c In ClsEnumerados.Instancia.Cuentas Where CType(c.descripcion, String).ToLower.Contains(Descripcion.ToLower)).ToList
		ElseIf NroCuenta.ToString.Length > 0 Then
			Cuentas = (From c In ClsEnumerados.Instancia.Cuentas Where CStr(c.id) Like NroCuenta & "*").ToList
		Else
			' With both criteria empty, Cuentas becomes the cache list itself, not a copy, so
			' changes to Cuentas also change the cache.
			Cuentas = ClsEnumerados.Instancia.Cuentas
		End If

	End Sub

	''' <summary>
	''' Rebuilds lstLibroDiario with one reconciled line per payment method, carrying that method's
	''' account, currency 1, the session branch's entity and today's date. No amounts are set here,
	''' and ReigistrarAsiento skips lines whose debe and haber are both not above 0.
	''' </summary>
	Public Sub CargarGrillaConCtaCaja()
		lstLibroDiario = Nothing
		Dim n As libro_diario
		For Each f As forma_pago In ClsEnumerados.Instancia.Formas_Pago
			n = New libro_diario
			n.cuenta_id = f.cuenta_id
			n.moneda_id = 1
			n.Cuenta = f.Cuenta
			n.Entidad = ClsVariablesSesion.Instancia.Sucursal.Entidad
			n.entidad_id = ClsVariablesSesion.Instancia.Sucursal.Entidad.id
			n.conciliado = True
			n.vencimiento = FechaHoy
			n.vImputaAsiento = ""
			lstLibroDiario.Add(n)
		Next
	End Sub

	''' <summary>
	''' With guardar False the proceso is only built in memory and returned with the lines, with no
	''' transaction and no inserts. With guardar True a transaction is opened, and the proceso and
	''' one posting per currency are inserted and then committed.
	''' </summary>
	Public Function PersistirAsiento(ByVal fecha As DateTime, ByVal sucId As Integer, ByVal observacion As String, Optional ByVal proceso_id As Integer = 0, Optional guardar As Boolean = True, Optional ByVal ProcesoCatId As Integer = 0, Optional Real As Boolean = False, Optional respetarRegRealDeLineas As Boolean = False) As proceso
		If guardar Then IniciarTrn()
		Try
			Dim p As New proceso
			With p
				.fechahora = fecha
				.fecha_operacion = fecha
				.sucursal_id = sucId
				.observacion = observacion
				.usuario_id = CType(ClsVariablesSesion.Instancia.Usuario, entidad).id
				.proceso_id = proceso_id
				.proceso_cat_id = ProcesoCatId
				.caja_operacion_id = ClsVariablesSesion.Instancia.CajaOperacion.id

				Dim strNomProceso = "ASIENTO MANUAL"
				' When ProcesoCatId is 0, the category is found by this name, ignoring case. A
				' passed proceso_id turns a manual entry into an adjustment entry.
				If proceso_id > 0 Then strNomProceso = "ASIENTO DE AJUSTE"

				If ProcesoCatId = 0 Then
					If (From pc In ClsEnumerados.Instancia.lstProcesoCat Where pc.descripcion.ToLower = strNomProceso.ToLower).ToList.Count > 0 Then
						.proceso_cat_id = (From pc In ClsEnumerados.Instancia.lstProcesoCat Where pc.descripcion.ToLower = strNomProceso.ToLower Select pc).ToList.First.id
					Else
						' When no category with that name exists, one is created and added to the
						' cache. It is inserted only when saving.
						.Proceso_cat = New proceso_cat
						.Proceso_cat.descripcion = strNomProceso
						If guardar Then
							.proceso_cat_id = .Proceso_cat.Insert(getConn, gettrn)
						End If
						ClsEnumerados.Instancia.lstProcesoCat.Add(.Proceso_cat)
					End If
				End If

				If guardar Then
					.Insert(getConn, gettrn)
				End If
				If guardar Then
					' Lines with a non-zero moneda_id are grouped by currency, and the Moneda of
					' each group's first line is taken. The entry is then posted once per
					' currency, each time with all lines converted into it. Example: lines in
					' currencies 1 and 2 produce two full postings.
					For Each M As moneda In (From l In lstLibroDiario Where l.moneda_id <> 0).GroupBy(Function(l) l.moneda_id, Function(moneda_id, a) New With {Key moneda_id, Key .Group = a}).Select(Function(a) a.Group.First.Moneda).ToList
						ReigistrarAsiento(M, p, sucId, Real, respetarRegRealDeLineas)
					Next
					gettrn.Commit()
				End If

				.lst_libro_diario = lstLibroDiario
				Return p
			End With
		Catch ex As Exception
			gettrn.Rollback()
			Throw New Exception(ex.Message)
		End Try
	End Function
	''' <summary>
	''' Rebuilds lstLibroDiarioReg from clones of the lines that have an amount, then posts them in
	''' the open transaction. Each amount goes first through the line's own Moneda.Cotizar and then
	''' through M.CotizarDePeso. Example: a debe of 10 in currency A becomes
	''' M.CotizarDePeso(A.Cotizar(10)).
	''' </summary>
	Private Sub ReigistrarAsiento(M As moneda, Proc As proceso, ByVal sucId As Integer, ByVal Real As Boolean, Optional respetarRegRealDeLineas As Boolean = False)
		lstLibroDiarioReg.Clear()
		For Each reg As libro_diario In (From li In lstLibroDiario Where li.debe > 0 Or li.haber > 0)
			Dim newReg As New libro_diario
			newReg = reg.Clone
			' reg_real is forced to Real unless respetarRegRealDeLineas asks to keep each line's
			' own value.
			If Not respetarRegRealDeLineas Then
				newReg.reg_real = Real
			End If
			newReg.debe = M.CotizarDePeso(reg.Moneda.Cotizar(reg.debe))
			newReg.haber = M.CotizarDePeso(reg.Moneda.Cotizar(reg.haber))
			newReg.sucursal_id = sucId
			newReg.proceso_id = Proc.id
			newReg.moneda_id = M.id
			lstLibroDiarioReg.Add(newReg)
		Next
		LibroDiario.AsientoContable(lstLibroDiarioReg, getConn, gettrn)
	End Sub

	''' <summary>
	''' Runs only when the web sales configuration flag is on. It loads the stocked products priced
	''' in the changed currencies and sends their prices on a background task, resending the parent
	''' of each child product. It also lists products left without a price or image. All messages
	''' are collected in msgTot and shown once at the end.
	''' </summary>
	Public Sub ActualizarProductosSimpleCommerce(lstMonModif As List(Of moneda))
		If cfg_Configuracion.Param_USA_VENTA_WEB_SIMPLECOMMERCE Then
			Dim f As Windows.Forms.Form = New Windows.Forms.Form
			f = modFunciones.FuncUtiles.CargarBarraDeProgreso("Se están actualizando los datos en la web...")
			Dim Lista_Monedas_Id_ModfProd As List(Of Integer) = (From x In lstMonModif).Select(Function(x) x.id).ToList
			Dim lstProd As List(Of producto) = producto.FillListConStock(ClsVariablesSesion.Instancia.getConn, Lista_Monedas_Id_ModfProd, "IMPORTE", "")
			Dim msg = ""
			Dim msgTot = ""
			Dim conError As Boolean = False
			If lstProd.Any Then
				Dim xTask As New Task(Sub()
										  modWebServices.api_zalritix.SendProductPrices(lstProd, msg)
										  If String.IsNullOrWhiteSpace(msg) Then
											  msgTot = "Se enviaron correctamente todos los productos al sistema de Venta Web."
										  Else
											  msgTot = "No se pudieron subir al sistema de Venta Web los datos de uno o varios productos. Detalle: " & vbCrLf & vbCrLf & msg & vbCrLf & vbCrLf
											  conError = True
										  End If

										  For Each objProd In lstProd
											  If objProd.padre_producto_id > 0 Then
												  msg = ""
												  modWebServices.api_zalritix.SendProduct(objProd.PadreProducto, msg)
												  If Not String.IsNullOrWhiteSpace(msg) Then
													  msgTot &= String.Format("No se pudieron subir al sistema de Venta Web los datos del Producto Padre {0}. Detalle: ", objProd.PadreProducto.descripcion) & vbCrLf & vbCrLf & msg
													  conError = True
												  End If
											  End If
										  Next

										  Dim lstProdSinPrecioImg = lstProd.FindAll(Function(x) x.vPrecioVta = 0 OrElse Not x.vLstFotos.Exists(Function(y) y.vEsImagen = True))
										  Dim ProdSinPrecioImg = String.Join(" | ", (From x In lstProdSinPrecioImg Select x.descripcion))
										  If lstProdSinPrecioImg.Any Then
											  msgTot &= String.Format("Los siguientes productos no estarán visibles porque no poseen precio o imágenes: {0}.", ProdSinPrecioImg)
										  End If
									  End Sub)
				xTask.Start()
				' The UI thread pumps messages until the task completes, so the progress form
				' stays responsive. If the task faults, the form is closed and the task's
				' AggregateException is thrown.
				Do While xTask.Status <> TaskStatus.RanToCompletion
					Windows.Forms.Application.DoEvents()
					If xTask.IsFaulted Then
						modFunciones.FuncUtiles.CerrarBarraDeProgreso(f)
						Throw xTask.Exception
					End If
				Loop
			End If
			modFunciones.FuncUtiles.CerrarBarraDeProgreso(f)
			If Not String.IsNullOrWhiteSpace(msgTot) Then
				' The warning icon is used when any send reported an error; otherwise the
				' information icon is used.
				Dim Iconos = IIf(Not conError, Windows.Forms.MessageBoxIcon.Information, Windows.Forms.MessageBoxIcon.Exclamation)
				Windows.Forms.MessageBox.Show(String.Format("{0}.", msgTot), "Atención", Windows.Forms.MessageBoxButtons.OK, Iconos)
			End If
		End If
	End Sub

End Class
