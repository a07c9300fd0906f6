' Report queries that load the clients of one branch as ClsRptCliente objects: either the clients
' with no seller assigned, or the clients linked to sellers through cliente_usuario_sucursal. Both
' query methods run a parameterized SELECT over the CAMPOS column list and fill a DataTable. They
' pass the table to CargarLista, which builds one object per row through CargarFila, so every
' column CargarFila reads must appear in CAMPOS.
Imports MySql.Data.MySqlClient
Imports modEntities

Public Class ClsRptCliente
    Inherits cliente

    Public Shared Function FillClientesSinVendedorAsignado(IdSucursal As Integer, ByRef _Conexion As MySqlConnection) As List(Of ClsRptCliente)
        Using Comm = New MySqlCommand
            Dim Lista As New List(Of ClsRptCliente)
            ' Inner join, so the conditions in the ON clause filter rows as a WHERE would: only
            ' active entities (baja = 0) with no usuario_id in the given branch.
            Comm.CommandText = "SELECT " & CAMPOS & " FROM cliente c JOIN entidad e ON e.id = c.entidad_id" & vbCrLf &
                " AND e.baja = 0 AND ISNULL(usuario_id) AND sucursal_id=?sucursal_id "

            Comm.Connection = _Conexion
            Comm.Parameters.AddWithValue("sucursal_id", IdSucursal)

            Dim Adap As New MySqlDataAdapter(Comm)
            Dim Dt As New DataTable
            Adap.Fill(Dt)

            CargarLista(Dt, Lista)

            Return Lista

        End Using

    End Function
    Public Shared Function FillClientesConVendedor(ByRef _Conexion As MySqlConnection, IdSucursal As Integer, Optional usuario_id As Integer = 0) As List(Of ClsRptCliente)

        Using Comm = New MySqlCommand

            Dim Lista As New List(Of ClsRptCliente)

            ' Any c.usuario_id or c.sucursal_id in CAMPOS is rewritten to the cus column, so the
            ' returned seller and branch come from the assignment row rather than from cliente.
            Comm.CommandText = "SELECT " & CAMPOS.Replace("c.usuario_id", "cus.usuario_id").Replace("c.sucursal_id", "cus.sucursal_id") & " FROM cliente c " & vbCrLf &
                " JOIN entidad e ON e.id = c.entidad_id" & vbCrLf &
                " JOIN cliente_usuario_sucursal cus on cus.cliente_id=c.entidad_id" & vbCrLf &
                " AND e.baja = 0 AND cus.sucursal_id=?sucursal_id" & vbCrLf

            ' A usuario_id of 0 (the default) or below adds no seller filter, returning clients of
            ' every seller in the branch.
            If usuario_id > 0 Then
                Comm.CommandText &= " AND cus.usuario_id = ?usuario_id" & vbCrLf
                Comm.Parameters.AddWithValue("?usuario_id", usuario_id)
            End If

            ' A client assigned to several sellers joins to several cus rows; grouping by e.id
            ' returns one row per entity.
            Comm.CommandText &= " GROUP BY e.id" & vbCrLf
            Comm.CommandText &= " ORDER BY e.apellido, e.nombre" & vbCrLf

            Comm.Connection = _Conexion
            Comm.Parameters.AddWithValue("sucursal_id", IdSucursal)

            Dim Adap As New MySqlDataAdapter(Comm)
            Dim Dt As New DataTable
            Adap.Fill(Dt)

            CargarLista(Dt, Lista)
            Return Lista
        End Using
    End Function

    Private Shared Sub CargarLista(ByRef Dt As DataTable, ByRef Lista As List(Of ClsRptCliente))
        ' An empty table leaves Lista unchanged, so callers get an empty list rather than Nothing.
        If Dt.Rows.Count > 0 Then
            For Each Fila As DataRow In Dt.Rows
                Dim x As New ClsRptCliente
                x.CargarFila(Fila, x)
                Lista.Add(x)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Fills O from one row. Inherited entity columns go first through the IEntidad implementation.
    ''' Each cliente column is then set only when it is not DBNull, so null columns keep their prior
    ''' value. Dates pass through ToString and Date.Parse, so they depend on the current culture's
    ''' date format.
    ''' </summary>
    Private Overloads Sub CargarFila(ByRef Fila As DataRow, ByRef O As cliente)

        ' Cargar la entidad heredada
        CType(Me, IEntidad).CargarFila(Fila, O)

        If Fila("legajo") IsNot DBNull.Value Then O.legajo = Fila("legajo")
        If Fila("fecha_alta") IsNot DBNull.Value Then O.fecha_alta = Date.Parse(Fila("fecha_alta").ToString)
        If Fila("cupo") IsNot DBNull.Value Then O.cupo = Fila("cupo")
        If Fila("exdomicilio") IsNot DBNull.Value Then O.exdomicilio = Fila("exdomicilio")
        If Fila("domicilio_laboral") IsNot DBNull.Value Then O.domicilio_laboral = Fila("domicilio_laboral")
        If Fila("fecha_actualizacion") IsNot DBNull.Value Then O.fecha_actualizacion = Date.Parse(Fila("fecha_actualizacion").ToString)
        If Fila("fecha_casamiento") IsNot DBNull.Value Then O.fecha_casamiento = Date.Parse(Fila("fecha_casamiento").ToString)
        If Fila("valora") IsNot DBNull.Value Then O.valora = Fila("valora")
        If Fila("personalidad") IsNot DBNull.Value Then O.personalidad = Fila("personalidad")
        If Fila("entidad_id") IsNot DBNull.Value Then O.entidad_id = Fila("entidad_id")
        If Fila("sucursal_id") IsNot DBNull.Value Then O.sucursal_id = Fila("sucursal_id")
        If Fila("profesion_id") IsNot DBNull.Value Then O.profesion_id = Fila("profesion_id")
        If Fila("ocupacion_id") IsNot DBNull.Value Then O.ocupacion_id = Fila("ocupacion_id")
        If Fila("estado_id") IsNot DBNull.Value Then O.estado_id = Fila("estado_id")
        If Fila("usuario_id") IsNot DBNull.Value Then O.usuario_id = Fila("usuario_id")

    End Sub
End Class
