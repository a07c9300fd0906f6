Namespace Global.modEntities

    ''' <summary>A row of the table log_categoria: a category of the operations log, in a tree, worth some points.</summary>
    Public Class log_categoria
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property log_categoria_padre_id As Integer
        Public Property orden As Integer
        Public Property puntos As Decimal
        Public Property baja As Boolean

        Public ReadOnly Property LogCategoriaPadre As log_categoria
            Get
                Return vLstPadresRecursivos.FirstOrDefault
            End Get
        End Property

        ''' <summary>The ancestors, from the parent up to the root.</summary>
        Public ReadOnly Property vLstPadresRecursivos As List(Of log_categoria)
            Get
                If _vLstPadresRecursivos Is Nothing Then
                    _vLstPadresRecursivos = New List(Of log_categoria)
                    Dim Padre = PorId(Of log_categoria)(ClsVariablesSesion.Instancia.getConn, "log_categoria", log_categoria_padre_id)
                    While Padre IsNot Nothing AndAlso Not _vLstPadresRecursivos.Exists(Function(x) x.id = Padre.id)
                        _vLstPadresRecursivos.Add(Padre)
                        Padre = PorId(Of log_categoria)(ClsVariablesSesion.Instancia.getConn, "log_categoria", Padre.log_categoria_padre_id)
                    End While
                End If
                Return _vLstPadresRecursivos
            End Get
        End Property
        Private _vLstPadresRecursivos As List(Of log_categoria)

        ''' <summary>"id - descripcion".</summary>
        Public ReadOnly Property vDescripcionMostrar As String
            Get
                Return id & " - " & descripcion
            End Get
        End Property

        ''' <summary>"orden - descripcion", marked when dropped.</summary>
        Public ReadOnly Property vOrdenDescripcionBaja As String
            Get
                Return orden & " - " & descripcion & If(baja, " (BAJA)", "")
            End Get
        End Property

        Public ReadOnly Property vDescripcionMostrarBaja As String
            Get
                Return vDescripcionMostrar & If(baja, " (BAJA)", "")
            End Get
        End Property

        ''' <summary>The pesos that a point is worth (parameter COTIZACION PUNTOS LOG).</summary>
        Public Shared ReadOnly Property vCotizacionPuntos As Decimal
            Get
                Return CDec(parametro.GetValor("COTIZACION PUNTOS LOG", "1", "Valor en pesos de un punto del log de operaciones"))
            End Get
        End Property

        ''' <summary>The id of the category named Descripcion, 0 when there is none.</summary>
        Public Shared Function getLogCategoriaId(Descripcion As String) As Integer
            Return CInt(If(Escalar(ClsVariablesSesion.Instancia.getConn, "SELECT id FROM log_categoria WHERE descripcion = @p0 ORDER BY id LIMIT 1", Descripcion), 0))
        End Function

    End Class

End Namespace
