Imports System.Runtime.CompilerServices
Imports MySql.Data.MySqlClient
Imports modEntities

Namespace Global.modEntidad.modEntidad

    ''' <summary>Loaders of entity lists for a batch of ids on a connection.</summary>
    Public Module FuncEntidadSync

        ''' <summary>The loader of each type by the ids its rows belong to: entities by id, phones by entity, prices by invoice line.</summary>
        Private ReadOnly Cargadores As New Dictionary(Of Type, Func(Of List(Of Integer), MySqlConnection, Object)) From {
            {GetType(entidad), Function(Ids, Conn) entidad.FillListByIDS(Ids, Conn)},
            {GetType(telefono), Function(Ids, Conn) telefono.FillListByEntidadIds(Ids, Conn)},
            {GetType(factura_linea_precio), Function(Ids, Conn) factura_linea_precio.FillListByFacturaLineaIDS(Ids, Conn)}}

        <Extension>
        Public Function getListObjects(Of T)(ByVal Conn As MySqlConnection, ByVal Ids As List(Of Integer)) As List(Of T)
            Return CType(Cargadores(GetType(T))(Ids, Conn), List(Of T))
        End Function

    End Module

End Namespace
