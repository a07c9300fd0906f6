' Builds greeting lists (salutacion lines) for clients whose birthday or wedding anniversary falls
' in a date range. FillCompleanos and FillAniversario each fetch the matching clients, then call
' BuscarDatosClientes to load phones, relations, related entities and seller-branch links for all
' of them in four calls. They then attach each client's share of that data in memory and add one
' numbered line per client to Salutacion. The cached lists are shared instance state, so
' BuscarDatosClientes must run before the per-client loop, and each fill replaces what the
' previous one loaded.
Imports modEntities

Public Class ClsRptSalutaciones
    Inherits ClsMain

    Private _lst_salutaciones As List(Of salutacion)
    Private _salutacion As salutacion
    Private _lst_salutacionLinea As List(Of salutacion_linea)

    Private _lstTelefono As List(Of telefono)
    Private _lstRelacion As List(Of relacion)
    Private _lstClienteUsuarioSucursal As List(Of cliente_usuario_sucursal)
    Private _lstEntidadesRelacion As List(Of entidad)

    ''' <summary>
    ''' The list properties below create an empty list on first read, so the loops can call FindAll
    ''' on them without checking for Nothing.
    ''' </summary>
    Public Property lst_salutacionLinea As List(Of salutacion_linea)
        Get
            If _lst_salutacionLinea Is Nothing Then : _lst_salutacionLinea = New List(Of salutacion_linea) : End If
            Return _lst_salutacionLinea
        End Get
        Set(value As List(Of salutacion_linea))
            _lst_salutacionLinea = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other lists, this one loads every salutacion from the database through getConn on
    ''' first read; assigning Nothing makes the next read load it again.
    ''' </summary>
    Public Property lst_salutaciones As List(Of salutacion)
        Get
            If _lst_salutaciones Is Nothing Then
                _lst_salutaciones = New List(Of salutacion)
                _lst_salutaciones = salutacion.FillList(getConn)
            End If
            Return _lst_salutaciones
        End Get
        Set(value As List(Of salutacion))
            _lst_salutaciones = value
        End Set
    End Property
    ''' <summary>
    ''' Created empty on first read; the Fill methods add their lines to this object's
    ''' lst_SalutacionLinea.
    ''' </summary>
    Public Property Salutacion As salutacion
        Get
            If _salutacion Is Nothing Then
                _salutacion = New salutacion
            End If
            Return _salutacion

        End Get
        Set(ByVal value As salutacion)
            _salutacion = value
        End Set
    End Property

    Private Property lstTelefono As List(Of telefono)
        Get
            If _lstTelefono Is Nothing Then : _lstTelefono = New List(Of telefono) : End If
            Return _lstTelefono
        End Get
        Set(value As List(Of telefono))
            _lstTelefono = value
        End Set
    End Property

    Private Property lstRelacion As List(Of relacion)
        Get
            If _lstRelacion Is Nothing Then : _lstRelacion = New List(Of relacion) : End If
            Return _lstRelacion
        End Get
        Set(value As List(Of relacion))
            _lstRelacion = value
        End Set
    End Property

    Public Property lstClienteUsuarioSucursal As List(Of cliente_usuario_sucursal)
        Get
            If _lstClienteUsuarioSucursal Is Nothing Then : _lstClienteUsuarioSucursal = New List(Of cliente_usuario_sucursal) : End If
            Return _lstClienteUsuarioSucursal
        End Get
        Set(value As List(Of cliente_usuario_sucursal))
            _lstClienteUsuarioSucursal = value
        End Set
    End Property

    Private Property lstEntidadesRelacion As List(Of entidad)
        Get
            If _lstEntidadesRelacion Is Nothing Then : _lstEntidadesRelacion = New List(Of entidad) : End If
            Return _lstEntidadesRelacion
        End Get
        Set(value As List(Of entidad))
            _lstEntidadesRelacion = value
        End Set
    End Property
    ''' <summary>
    ''' Fecha1 also supplies the year of every greeting date. Numero follows the order in which
    ''' FillListByCompleanos returns clients, starting at 1 on each call.
    ''' </summary>
    Public Sub FillCompleanos(Fecha1 As Date, Fecha2 As Date, Actualizacion As Date, UsuarioID As Integer, Optional ConDomicilio As Boolean = False)
        ' Discards the lines from any earlier fill before adding new ones.
        Salutacion.lst_SalutacionLinea = Nothing
        Dim Numero As Integer = 1
        Dim Lista As List(Of cliente) = cliente.FillListByCompleanos(Fecha1, Fecha2, Actualizacion, UsuarioID, getConn, ConDomicilio)
        BuscarDatosClientes(Lista)

        For Each ClienteActual As cliente In Lista

            Dim Linea As New salutacion_linea
            With Linea
                ' List.FindAll returns an empty list when nothing matches, so a client without
                ' phones gets an empty list.
                Dim Telefonos = lstTelefono.FindAll(Function(t) t.entidad_id = ClienteActual.entidad_id)
                If Telefonos IsNot Nothing Then
                    ClienteActual.lst_Telefono = Telefonos
                Else
                    ClienteActual.lst_Telefono = New List(Of telefono)
                End If

                ' A relation is attached when the client is at either its origin or its
                ' destination end.
                Dim Relaciones = lstRelacion.FindAll(Function(t) t.entidad_id_Origen = ClienteActual.entidad_id Or t.entidad_id_Destino = ClienteActual.entidad_id).ToList
                If Relaciones IsNot Nothing Then
                    ClienteActual.lst_Relacion = Relaciones


                    For Each item In ClienteActual.lst_Relacion
                        ' Find returns Nothing when the entity was not among those loaded by
                        ' BuscarDatosClientes, leaving that end unset.
                        item.Entidad_origen = lstEntidadesRelacion.Find(Function(x) x.id = item.entidad_id_Origen)
                        item.Entidad_destino = lstEntidadesRelacion.Find(Function(x) x.id = item.entidad_id_Destino)
                    Next

                Else
                    ClienteActual.lst_Relacion = New List(Of relacion)
                End If

                Dim ListaCUS = lstClienteUsuarioSucursal.FindAll(Function(c) c.cliente_id = ClienteActual.entidad_id)
                If ListaCUS IsNot Nothing Then
                    ClienteActual.lst_ClienteUsuarioSucursal = ListaCUS
                Else
                    ClienteActual.lst_ClienteUsuarioSucursal = New List(Of cliente_usuario_sucursal)
                End If

                .Cliente = ClienteActual
                .cliente_id = ClienteActual.id
                ' The greeting keeps the birth month and day but moves them into Fecha1's year,
                ' clamping the day to that month's length. Born 29 Feb 1992 with Fecha1 in 2023
                ' gives DaysInMonth(2023, 2) = 28, so 28 Feb 2023; without the clamp New Date
                ' would throw.
                Dim Mes As Integer = ClienteActual.fecha_nacimiento.Month
                Dim Dia As Integer = Math.Min(ClienteActual.fecha_nacimiento.Day, Date.DaysInMonth(Fecha1.Year, Mes))
                .fecha_salutacion = New Date(Fecha1.Year, Mes, Dia)
                .numero = Numero
                Numero += 1
            End With
            Salutacion.lst_SalutacionLinea.Add(Linea)
        Next

    End Sub


    ''' <summary>
    ''' Busca los teléfonos y las relaciones generadas para el listado de clientes
    ''' </summary>
    Private Sub BuscarDatosClientes(ByRef lstClientes As List(Of cliente))
        ' Every lookup is keyed on entidad_id, deduplicated so a client listed twice is requested
        ' once.
        Dim IDS As List(Of Integer) = lstClientes.Select(Function(x) x.entidad_id).Distinct.ToList
        lstTelefono = telefono.FillListByEntidadIds(IDS, modEntities.ClsVariablesSesion.Instancia.getConn)

        Dim IDS2 As List(Of Integer) = lstClientes.Select(Function(x) x.entidad_id).Distinct.ToList
        lstRelacion = relacion.FillListByEntidadIds(IDS2, modEntities.ClsVariablesSesion.Instancia.getConn)

        ' Collects both ends of every loaded relation, which includes the clients' own entities.
        ' Each relation can then be resolved to full entities in FillCompleanos and
        ' FillAniversario without further queries.
        Dim relEntidadIds As List(Of Integer) = lstRelacion.Select(Function(x) x.entidad_id_Origen).Union(lstRelacion.Select(Function(x) x.entidad_id_Destino)).Distinct.ToList
        ' Busco todas las entidades de las relaciones en una sola llamada.
        lstEntidadesRelacion = entidad.FillListByEntidadIds(relEntidadIds, modEntities.ClsVariablesSesion.Instancia.getConn)


        Dim IDSCUS As List(Of Integer) = lstClientes.Select(Function(x) x.entidad_id).Distinct.ToList
        lstClienteUsuarioSucursal = cliente_usuario_sucursal.FillListByEntidadIds(IDSCUS, modEntities.ClsVariablesSesion.Instancia.getConn)

    End Sub
    ''' <summary>
    ''' Same flow as FillCompleanos, but the clients come from FillListByAniversario and the
    ''' greeting date comes from fecha_casamiento.
    ''' </summary>
    Public Sub FillAniversario(Fecha1 As Date, Fecha2 As Date, Actualizacion As Date, UsuarioID As Integer, Optional ConDomicilio As Boolean = False)
        Salutacion.lst_SalutacionLinea = Nothing
        Dim Numero As Integer = 1
        Dim Lista As List(Of cliente) = cliente.FillListByAniversario(Fecha1, Fecha2, Actualizacion, UsuarioID, getConn, ConDomicilio)

        BuscarDatosClientes(Lista)

        For Each ClienteActual As cliente In Lista

            Dim Linea As New salutacion_linea
            With Linea
                Dim Telefonos = lstTelefono.FindAll(Function(t) t.entidad_id = ClienteActual.entidad_id)
                If Telefonos IsNot Nothing Then
                    ClienteActual.lst_Telefono = Telefonos
                Else
                    ClienteActual.lst_Telefono = New List(Of telefono)
                End If

                ' Matches relations by either end, as in FillCompleanos; the related entities come
                ' from the list loaded by BuscarDatosClientes.
                Dim Relaciones = lstRelacion.FindAll(Function(t) t.entidad_id_Origen = ClienteActual.entidad_id Or t.entidad_id_Destino = ClienteActual.entidad_id).ToList
                If Relaciones IsNot Nothing Then
                    ClienteActual.lst_Relacion = Relaciones

                    For Each item In ClienteActual.lst_Relacion
                        item.Entidad_origen = lstEntidadesRelacion.Find(Function(x) x.id = item.entidad_id_Origen)
                        item.Entidad_destino = lstEntidadesRelacion.Find(Function(x) x.id = item.entidad_id_Destino)
                    Next

                Else
                    ClienteActual.lst_Relacion = New List(Of relacion)
                End If

                Dim ListaCUS = lstClienteUsuarioSucursal.FindAll(Function(c) c.cliente_id = ClienteActual.entidad_id)
                If ListaCUS IsNot Nothing Then
                    ClienteActual.lst_ClienteUsuarioSucursal = ListaCUS
                Else
                    ClienteActual.lst_ClienteUsuarioSucursal = New List(Of cliente_usuario_sucursal)
                End If

                .Cliente = ClienteActual
                .cliente_id = ClienteActual.id
                ' Wedding month and day in Fecha1's year, with the day clamped to the month's
                ' length: married 29 Feb 2000 with Fecha1 in 2025 gives 28 Feb 2025.
                Dim Mes As Integer = ClienteActual.fecha_casamiento.Month
                Dim Dia As Integer = Math.Min(ClienteActual.fecha_casamiento.Day, Date.DaysInMonth(Fecha1.Year, Mes))
                .fecha_salutacion = New Date(Fecha1.Year, Mes, Dia)
                .numero = Numero
                Numero += 1
            End With
            Salutacion.lst_SalutacionLinea.Add(Linea)
        Next

    End Sub
End Class
