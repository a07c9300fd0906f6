' Fills the report's filter parameters with their selectable values and default selections, and
' provides small helpers for the report. CargarParametros builds each choice list from data the
' report already holds (users and payment forms) or from shared catalogs (client categories). It
' then preselects every listed value, so the report starts unfiltered. Opcion backs the yes/no
' amount-visibility parameter, and esDelMovil checks whether warehouse links match any of a list
' of warehouse ids.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modFiscal
Imports modFunciones
Imports System.Data.SqlClient
Imports modEstilos
Imports modPermisos

Partial Public Class rptVentasYProductosSinRefinanciacion
    Inherits Telerik.Reporting.Report

    Private Sub CargarParametros(cargarImportes As Boolean, Optional lstClienteCat As List(Of cliente_categoria) = Nothing)
        'datasource y valor por defecto parametro movil
        With Me.ReportParameters("movil").AvailableValues
            .DisplayMember = "UsuarioNombre"
            .ValueMember = "usuario_id"
            ' Grouping by usuario_id leaves one choice per user. For example, rows for users 5, 5
            ' and 7 give two choices, sorted by display name.
            .DataSource = (From f In lstF Group f By f.usuario_id Into Group
                           Select UsuarioNombre = Group.First.UsuarioNombre, usuario_id = Group.First.usuario_id).OrderBy(Function(f) f.UsuarioNombre).ToList
        End With
        ' The default selects every user id found, so no user is filtered out at first.
        Me.ReportParameters("movil").Value = (From f In lstF Group f By f.usuario_id Into Group Select usuario_id = Group.First.usuario_id).ToList

        Dim lstOpciones As List(Of Opcion)
        With Me.ReportParameters("parCategoria")
            Dim lstA As New List(Of cliente_categoria)
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "categoria"
            ' A non-empty category list is matched against the shared catalog, and ids not found
            ' there are dropped. Otherwise the session user's categories are used, ordered by
            ' name.
            If lstClienteCat IsNot Nothing AndAlso lstClienteCat.Any Then
                For Each cat In lstClienteCat
                    Dim catSelec = ClsEnumerados.Instancia.lstClienteCategoria.Find(Function(x) x.id = cat.id)
                    If catSelec IsNot Nothing Then
                        lstA.Add(catSelec)
                    End If
                Next
            Else
                lstA = (From x In ClsVariablesSesion.Instancia.Usuario.vLstClienteCategoria.ToList Order By x.categoria).ToList
            End If
            .AvailableValues.DataSource = lstA
            ' Distinct keeps repeated ids out of the default when the supplied list repeats a
            ' category.
            .Value = (From cc In lstA Select cc.id).Distinct.ToArray
        End With

        'datasource y valor por defecto parametro forma de pago
        With Me.ReportParameters("parFormaPago").AvailableValues
            .DisplayMember = "nombre"
            .ValueMember = "id"
            ' One choice per payment form present in the loaded payments, shown by name.
            .DataSource = (From p In lstPagos Group p By p.forma_pago_id Into Group
                           Select nombre = Group.First.Forma_pago.nombre, id = Group.First.forma_pago_id).OrderBy(Function(p) p.nombre).ToList
        End With

        Me.ReportParameters("parFormaPago").Value = (From p In lstPagos Group p By p.forma_pago_id Into Group Select forma_pago_id = Group.First.forma_pago_id).ToList

        'datasource y valor por defecto parametro visualiza importes
        lstOpciones = New List(Of Opcion)
        lstOpciones.Add(New Opcion(True, "Si"))
        lstOpciones.Add(New Opcion(False, "No"))
        With Me.ReportParameters("visualizaImportes").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstOpciones
        End With
        Me.ReportParameters("visualizaImportes").Value = cargarImportes
    End Sub

    Private Class Opcion
        Public Property id As Boolean
        Public Property valor As String
        ''' <summary>
        ''' The parameters are untyped and are converted on assignment, so a value that cannot
        ''' become a Boolean fails here.
        ''' </summary>
        Sub New(_id, _valor)
            id = _id
            valor = _valor
        End Sub
    End Class

    Private Class Orden
        Public Property id As String
        Public Property valor As String
        Sub New(_id, _valor)
            Me.id = _id
            Me.valor = _valor
        End Sub
    End Class

    Private Function NombreDeposito(depositoId As Integer) As String
        Dim Deposito = ClsEnumerados.Instancia.lst_Deposito.Find(Function(p) p.id = depositoId)
        ' An unknown id gives an empty name rather than an error.
        If Deposito Is Nothing Then Return ""
        Return Deposito.nombre
    End Function

    ''' <summary>
    ''' The first argument must convert to List(Of deposito_entidad) and each id to Integer. If
    ''' either list is empty, the result is False.
    ''' </summary>
    Public Shared Function esDelMovil(lstDepositoEntidad, lstDepositosIds) As Boolean
        Dim lstDEntidad As New List(Of deposito_entidad)
        lstDEntidad = lstDepositoEntidad
        Dim lstDIds As New List(Of Integer)
        For Each d In lstDepositosIds
            lstDIds.Add(d)
        Next
        ' True when any link's deposito_id is among the given ids.
        Return lstDEntidad.Exists(Function(o) lstDIds.Contains(o.deposito_id))
    End Function

End Class
