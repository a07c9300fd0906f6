Imports modEntities

Partial Class rptListadoRecibos
    Inherits Telerik.Reporting.Report

    Private Sub cargarParametros(Optional lstClienteCat As List(Of cliente_categoria) = Nothing)

        'Cargo los datasource de listas
        Dim lstExcluir As New List(Of cliente_categoria)
        With CType(Me.ReportParameters("parClientes").AvailableValues, Telerik.Reporting.ReportParameterAvailableValues)
            .DisplayMember = "categoria"
            .ValueMember = "catId"
            If Not lstClienteCat Is Nothing AndAlso lstClienteCat.Any Then
                lstExcluir = lstClienteCat
            Else
                lstExcluir = ClsVariablesSesion.Instancia.Usuario.vLstClienteCategoria
            End If
            .DataSource = lstExcluir.Select(Function(cc) New With {.catId = cc.id, .categoria = cc.categoria}).OrderBy(Function(a) a.categoria).ToList
        End With
        Me.ReportParameters("parClientes").Value = lstExcluir.Select(Function(cc) cc.id).Distinct.ToArray


        'Cargo los datasource de listas
        With CType(Me.ReportParameters("parEmpresa").AvailableValues, Telerik.Reporting.ReportParameterAvailableValues)
            .DisplayMember = "marca"
            .ValueMember = "id"
            .DataSource = lstRecibos.Select(Function(r) New With {Key .id = r.Sucursal.empresa_id, Key .marca = r.Sucursal.Empresa.marca}).Distinct.OrderBy(Function(a) a.marca).ToList
        End With
        Me.ReportParameters("parEmpresa").Value = lst.Select(Function(f) f.Sucursal.empresa_id).Distinct.ToArray

        'Cargo los datasource de listas
        With CType(Me.ReportParameters("parCobrador").AvailableValues, Telerik.Reporting.ReportParameterAvailableValues)
            .DisplayMember = "nombre"
            .ValueMember = "cobradorId"
            .DataSource = lstRecibos.Select(Function(r) New With {Key .cobradorId = r.usuario_id, Key .nombre = r.vUsuarioNombre}).Distinct.OrderBy(Function(a) a.nombre).ToList
        End With
        Me.ReportParameters("parCobrador").Value = lstRecibos.Select(Function(f) f.usuario_id).Distinct.ToArray

        'Cargo los datasource de listas
        With CType(Me.ReportParameters("parVendedor").AvailableValues, Telerik.Reporting.ReportParameterAvailableValues)
            .DisplayMember = "nombre"
            .ValueMember = "vendedorId"
            .DataSource = lst.Select(Function(f) New With {Key .vendedorId = f.usuario_id, Key .nombre = CType(f.Usuario, entidad).AyN}).Distinct.OrderBy(Function(x) x.nombre).ToList
        End With
        Me.ReportParameters("parVendedor").Value = lst.Select(Function(f) f.usuario_id).Distinct.ToArray

        Dim lstB As New List(Of Booleano)
        lstB.Add(New Booleano(False, "NO"))
        lstB.Add(New Booleano(True, "SI"))
        With CType(Me.ReportParameters("parVerDetalles"), Telerik.Reporting.ReportParameter)
            .AvailableValues.ValueMember = "id"
            .AvailableValues.DisplayMember = "valor"
            .AvailableValues.DataSource = lstB
            .Value = False
        End With
    End Sub

End Class
