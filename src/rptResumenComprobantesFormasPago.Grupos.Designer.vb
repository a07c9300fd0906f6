Partial Class rptResumenComprobantesFormasPago
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"

    Private Sub InitializeComponentPart3()
        Dim Group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detalle As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim grpTipo As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim grpTipoComprobante As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim grpPtoVta As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim grpFecha As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'Group14
        '
        Group14.Name = "Group14"
        Group14.ReportItem = Me.TextBox43
        '
        'Group56
        '
        Group56.ChildGroups.Add(Group14)
        Group56.Name = "Group56"
        Group56.ReportItem = Me.TextBox40
        '
        'Group11
        '
        Group11.ChildGroups.Add(Group56)
        Group11.Name = "Group11"
        Group11.ReportItem = Me.TextBox141
        '
        'Group10
        '
        Group10.ChildGroups.Add(Group11)
        Group10.Name = "Group10"
        Group10.ReportItem = Me.TextBox38
        '
        'Group9
        '
        Group9.ChildGroups.Add(Group10)
        Group9.Name = "Group9"
        Group9.ReportItem = Me.TextBox37
        '
        'Group8
        '
        Group8.ChildGroups.Add(Group9)
        Group8.Name = "Group8"
        Group8.ReportItem = Me.TextBox33
        '
        'Group7
        '
        Group7.ChildGroups.Add(Group8)
        Group7.Name = "Group7"
        Group7.ReportItem = Me.TextBox32
        '
        'Group16
        '
        Group16.Name = "Group16"
        Group16.ReportItem = Me.TextBox46
        '
        'Group57
        '
        Group57.ChildGroups.Add(Group16)
        Group57.Name = "Group57"
        Group57.ReportItem = Me.TextBox41
        '
        'Group12
        '
        Group12.ChildGroups.Add(Group57)
        Group12.Name = "Group12"
        Group12.ReportItem = Me.TextBox142
        '
        'Group4
        '
        Group4.ChildGroups.Add(Group12)
        Group4.Name = "Group4"
        Group4.ReportItem = Me.TextBox26
        '
        'Group3
        '
        Group3.ChildGroups.Add(Group4)
        Group3.Name = "Group3"
        Group3.ReportItem = Me.TextBox22
        '
        'Group2
        '
        Group2.ChildGroups.Add(Group3)
        Group2.Name = "Group2"
        Group2.ReportItem = Me.TextBox21
        '
        'Group17
        '
        Group17.Name = "Group17"
        Group17.ReportItem = Me.TextBox47
        '
        'Group58
        '
        Group58.ChildGroups.Add(Group17)
        Group58.Name = "Group58"
        Group58.ReportItem = Me.TextBox42
        '
        'Group13
        '
        Group13.ChildGroups.Add(Group58)
        Group13.Name = "Group13"
        Group13.ReportItem = Me.TextBox143
        '
        'Group5
        '
        Group5.ChildGroups.Add(Group13)
        Group5.Name = "Group5"
        Group5.ReportItem = Me.TextBox27
        '
        'Group1
        '
        Group1.ChildGroups.Add(Group5)
        Group1.Name = "Group1"
        Group1.ReportItem = Me.TextBox19
        '
        'Group6
        '
        Group6.Name = "Group6"
        Group6.ReportItem = Me.TextBox30
        '
        'Group19
        '
        Group19.Name = "Group19"
        Group19.ReportItem = Me.TextBox49
        '
        'Group59
        '
        Group59.ChildGroups.Add(Group19)
        Group59.Name = "Group59"
        Group59.ReportItem = Me.TextBox44
        '
        'Group15
        '
        Group15.ChildGroups.Add(Group59)
        Group15.Name = "Group15"
        Group15.ReportItem = Me.TextBox144
        '
        'detalle
        '
        detalle.ChildGroups.Add(Group15)
        detalle.Groupings.Add(New Telerik.Reporting.Grouping(""))
        detalle.Name = "detalle"
        detalle.ReportItem = Me.TextBox28
        detalle.Sortings.Add(New Telerik.Reporting.Sorting("=comprobante", Telerik.Reporting.SortDirection.Asc))
        '
        'Group25
        '
        Group25.Name = "Group25"
        Group25.ReportItem = Me.TextBox71
        '
        'grpTipo
        '
        grpTipo.ChildGroups.Add(Group6)
        grpTipo.ChildGroups.Add(detalle)
        grpTipo.ChildGroups.Add(Group25)
        grpTipo.Groupings.Add(New Telerik.Reporting.Grouping("=tipo"))
        grpTipo.Name = "grpTipo"
        grpTipo.ReportItem = Me.TextBox17
        grpTipo.Sortings.Add(New Telerik.Reporting.Sorting("=orden", Telerik.Reporting.SortDirection.Asc))
        '
        'Group29
        '
        Group29.Name = "Group29"
        Group29.ReportItem = Me.TextBox80
        '
        'Group28
        '
        Group28.ChildGroups.Add(Group29)
        Group28.Name = "Group28"
        Group28.ReportItem = Me.TextBox79
        '
        'grpTipoComprobante
        '
        grpTipoComprobante.ChildGroups.Add(Group1)
        grpTipoComprobante.ChildGroups.Add(grpTipo)
        grpTipoComprobante.ChildGroups.Add(Group28)
        grpTipoComprobante.Groupings.Add(New Telerik.Reporting.Grouping("=vTipoComprobante"))
        grpTipoComprobante.Name = "grpTipoComprobante"
        grpTipoComprobante.ReportItem = Me.TextBox15
        grpTipoComprobante.Sortings.Add(New Telerik.Reporting.Sorting("=orden", Telerik.Reporting.SortDirection.Asc))
        '
        'Group55
        '
        Group55.Name = "Group55"
        Group55.ReportItem = Me.TextBox135
        '
        'Group54
        '
        Group54.ChildGroups.Add(Group55)
        Group54.Name = "Group54"
        Group54.ReportItem = Me.TextBox134
        '
        'Group53
        '
        Group53.ChildGroups.Add(Group54)
        Group53.Name = "Group53"
        Group53.ReportItem = Me.TextBox133
        '
        'Group34
        '
        Group34.Name = "Group34"
        Group34.ReportItem = Me.TextBox90
        '
        'Group33
        '
        Group33.ChildGroups.Add(Group34)
        Group33.Name = "Group33"
        Group33.ReportItem = Me.TextBox89
        '
        'Group32
        '
        Group32.ChildGroups.Add(Group33)
        Group32.Name = "Group32"
        Group32.ReportItem = Me.TextBox88
        '
        'grpPtoVta
        '
        grpPtoVta.ChildGroups.Add(Group2)
        grpPtoVta.ChildGroups.Add(grpTipoComprobante)
        grpPtoVta.ChildGroups.Add(Group53)
        grpPtoVta.ChildGroups.Add(Group32)
        grpPtoVta.Groupings.Add(New Telerik.Reporting.Grouping("=pto_vta_id"))
        grpPtoVta.Name = "grpPtoVta"
        grpPtoVta.ReportItem = Me.TextBox13
        grpPtoVta.Sortings.Add(New Telerik.Reporting.Sorting("=pto_vta_id", Telerik.Reporting.SortDirection.Asc))
        '
        'Group36
        '
        Group36.Name = "Group36"
        Group36.ReportItem = Me.TextBox92
        '
        'Group31
        '
        Group31.ChildGroups.Add(Group36)
        Group31.Name = "Group31"
        Group31.ReportItem = Me.TextBox82
        '
        'Group27
        '
        Group27.ChildGroups.Add(Group31)
        Group27.Name = "Group27"
        Group27.ReportItem = Me.TextBox73
        '
        'Group18
        '
        Group18.ChildGroups.Add(Group27)
        Group18.Name = "Group18"
        Group18.ReportItem = Me.TextBox48
        '
        'Group40
        '
        Group40.Name = "Group40"
        Group40.ReportItem = Me.TextBox101
        '
        'Group39
        '
        Group39.ChildGroups.Add(Group40)
        Group39.Name = "Group39"
        Group39.ReportItem = Me.TextBox100
        '
        'Group38
        '
        Group38.ChildGroups.Add(Group39)
        Group38.Name = "Group38"
        Group38.ReportItem = Me.TextBox99
        '
        'Group37
        '
        Group37.ChildGroups.Add(Group38)
        Group37.Name = "Group37"
        Group37.ReportItem = Me.TextBox98
        '
        'grpFecha
        '
        grpFecha.ChildGroups.Add(Group7)
        grpFecha.ChildGroups.Add(grpPtoVta)
        grpFecha.ChildGroups.Add(Group18)
        grpFecha.ChildGroups.Add(Group37)
        grpFecha.Groupings.Add(New Telerik.Reporting.Grouping("=fecha.date"))
        grpFecha.Name = "grpFecha"
        grpFecha.ReportItem = Me.TextBox12
        grpFecha.Sortings.Add(New Telerik.Reporting.Sorting("=fecha", Telerik.Reporting.SortDirection.Asc))
        '
        'Group52
        '
        Group52.Name = "Group52"
        Group52.ReportItem = Me.TextBox127
        '
        'Group51
        '
        Group51.ChildGroups.Add(Group52)
        Group51.Name = "Group51"
        Group51.ReportItem = Me.TextBox126
        '
        'Group50
        '
        Group50.ChildGroups.Add(Group51)
        Group50.Name = "Group50"
        Group50.ReportItem = Me.TextBox125
        '
        'Group49
        '
        Group49.ChildGroups.Add(Group50)
        Group49.Name = "Group49"
        Group49.ReportItem = Me.TextBox124
        '
        'Group42
        '
        Group42.ChildGroups.Add(Group49)
        Group42.Name = "Group42"
        Group42.ReportItem = Me.TextBox123
        '
        'Group47
        '
        Group47.Name = "Group47"
        Group47.ReportItem = Me.TextBox113
        '
        'Group46
        '
        Group46.ChildGroups.Add(Group47)
        Group46.Name = "Group46"
        Group46.ReportItem = Me.TextBox112
        '
        'Group45
        '
        Group45.ChildGroups.Add(Group46)
        Group45.Name = "Group45"
        Group45.ReportItem = Me.TextBox111
        '
        'Group44
        '
        Group44.ChildGroups.Add(Group45)
        Group44.Name = "Group44"
        Group44.ReportItem = Me.TextBox110
        '
        'Group43
        '
        Group43.ChildGroups.Add(Group44)
        Group43.Name = "Group43"
        Group43.ReportItem = Me.TextBox109
        '
        'ctbComprobantes
        '
        Me.ctbComprobantes.RowGroups.Add(grpFecha)
        Me.ctbComprobantes.RowGroups.Add(Group42)
        Me.ctbComprobantes.RowGroups.Add(Group43)
        Me.ctbComprobantes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.65291976928711R), Telerik.Reporting.Drawing.Unit.Cm(5.099998474121094R))
    End Sub

#End Region
End Class
