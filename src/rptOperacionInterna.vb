Imports modEntities

''' <summary>The journal entries of one internal operation (proceso): account, entity, debit and credit of each.</summary>
Public Class rptOperacionInterna
    Inherits RptListado

    ''' <summary>
    ''' Replaces the shared session instance that every getConn call in CargarDatos reads.
    ''' </summary>
    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Operación Interna")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal proceso_id As Integer)
        Dim Proceso As New proceso
        Proceso.FillByproceso(proceso_id, ClsVariablesSesion.Instancia.getConn)
        ' The date and observation are added only when the loaded proceso has an id above 0;
        ' otherwise the header is just "Op: " and the number.
        txtFechas.Value = "Op: " & proceso_id & If(Proceso.id > 0, " " & Proceso.fecha_operacion.ToShortDateString & " " & Proceso.observacion, "")
        ' Entries are read by proceso_id alone, apart from the header lookup, and vencimiento is
        ' turned into a short date string.
        tblDatos.DataSource = libro_diario.FillListByProcesoIds(New List(Of Integer) From {proceso_id}, ClsVariablesSesion.Instancia.getConn).
            Select(Function(l) New With {.Cuenta = l.Cuenta_Descripcion, .Entidad = l.Entidad.ApeyNom, .Comprobante = l.comprobante,
                                         .Vencimiento = l.vencimiento.ToShortDateString, .Debe = l.debe, .Haber = l.haber}).ToList
    End Sub

End Class
