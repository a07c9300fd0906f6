Namespace Global.modEntities

    ''' <summary>A row of the table empresa: a company, with its branches.</summary>
    Public Class empresa
        Inherits EntidadBase

        Public Property id As Integer
        Public Property razonsocial As String
        Public Property marca As String
        Public Property cuit As String
        Public Property ingreso_bruto As String
        Public Property condicion_iva As String
        Public Property inicio_actividades As Date = #1/1/1900#

        Public ReadOnly Property Sucursales As List(Of sucursal)
            Get
                Return ClsEnumerados.Instancia.lst_Sucursal.FindAll(Function(s) s.empresa_id = id)
            End Get
        End Property

        Public ReadOnly Property lstSucursal As List(Of sucursal)
            Get
                Return Sucursales
            End Get
        End Property

        ''' <summary>The company's branches where the session's user may log in (table usuario_sucursal).</summary>
        Public ReadOnly Property SucursalesConLogin As List(Of sucursal)
            Get
                Dim Ids = Mapeo.Tabla(ClsVariablesSesion.Instancia.getConn, "SELECT sucursal_id FROM usuario_sucursal WHERE usuario_id = @p0", ClsVariablesSesion.Instancia.Usuario.id).
                    Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToList
                Return Sucursales.FindAll(Function(s) Ids.Contains(s.id))
            End Get
        End Property

        Public ReadOnly Property StringIdsSucursales As String
            Get
                Return Ids(Sucursales)
            End Get
        End Property

        ''' <summary>The ids of the company's branches whose books are conciliated.</summary>
        Public ReadOnly Property StringIdsSucursalesConciliadas As String
            Get
                Return Ids(Sucursales.FindAll(Function(s) s.conciliada))
            End Get
        End Property

        ''' <summary>The ids of the branches of every company.</summary>
        Public ReadOnly Property StringIdsTodasSucursales As String
            Get
                Return Ids(ClsEnumerados.Instancia.lst_Sucursal)
            End Get
        End Property

        ''' <summary>The ids separated by commas, for an IN (...) of the given SQL; "0" when there is none.</summary>
        Private Shared Function Ids(ByVal Lista As List(Of sucursal)) As String
            Return If(Lista.Count = 0, "0", String.Join(",", Lista.Select(Function(s) s.id)))
        End Function

    End Class

End Namespace
