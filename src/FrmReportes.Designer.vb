Partial Class FrmReportes

    'Requerido por el Diseñador de Windows Forms
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.spcIzq = New System.Windows.Forms.SplitContainer()
        Me.btnAceptar = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnExcel = New System.Windows.Forms.Button()
        Me.pnlAutorizacion = New System.Windows.Forms.Panel()
        Me.lblTitAutorizacion = New System.Windows.Forms.Label()
        Me.lblAutorizacion = New System.Windows.Forms.Label()
        Me.lklCrearAutorizacion = New System.Windows.Forms.LinkLabel()
        Me.lklUsuarios = New System.Windows.Forms.LinkLabel()
        Me.ReportViewer1 = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.ttp = New System.Windows.Forms.ToolTip(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.spcIzq.Panel1.SuspendLayout()
        Me.spcIzq.Panel2.SuspendLayout()
        Me.spcIzq.SuspendLayout()
        Me.pnlAutorizacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Panel1.Controls.Add(Me.spcIzq)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Panel2MinSize = 400
        Me.SplitContainer1.Size = New System.Drawing.Size(1024, 640)
        Me.SplitContainer1.SplitterDistance = 260
        Me.SplitContainer1.TabIndex = 0
        '
        'spcIzq
        '
        Me.spcIzq.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spcIzq.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.spcIzq.Location = New System.Drawing.Point(0, 0)
        Me.spcIzq.Name = "spcIzq"
        Me.spcIzq.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.spcIzq.Panel1.AutoScroll = True
        Me.spcIzq.Panel1.Controls.Add(Me.btnAceptar)
        Me.spcIzq.Panel1.Controls.Add(Me.btnCancelar)
        Me.spcIzq.Panel1.Controls.Add(Me.btnExcel)
        Me.spcIzq.Panel2.Controls.Add(Me.pnlAutorizacion)
        Me.spcIzq.Size = New System.Drawing.Size(260, 640)
        Me.spcIzq.SplitterDistance = 540
        Me.spcIzq.TabIndex = 0
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.Location = New System.Drawing.Point(10, 505)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(90, 26)
        Me.btnAceptar.TabIndex = 100
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Location = New System.Drawing.Point(110, 505)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(90, 26)
        Me.btnCancelar.TabIndex = 101
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnExcel
        '
        Me.btnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExcel.Location = New System.Drawing.Point(10, 475)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(90, 26)
        Me.btnExcel.TabIndex = 102
        Me.btnExcel.Text = "Excel"
        Me.btnExcel.UseVisualStyleBackColor = True
        Me.btnExcel.Visible = False
        '
        'pnlAutorizacion
        '
        Me.pnlAutorizacion.Controls.Add(Me.lblTitAutorizacion)
        Me.pnlAutorizacion.Controls.Add(Me.lblAutorizacion)
        Me.pnlAutorizacion.Controls.Add(Me.lklCrearAutorizacion)
        Me.pnlAutorizacion.Controls.Add(Me.lklUsuarios)
        Me.pnlAutorizacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAutorizacion.Location = New System.Drawing.Point(0, 0)
        Me.pnlAutorizacion.Name = "pnlAutorizacion"
        Me.pnlAutorizacion.Size = New System.Drawing.Size(260, 96)
        Me.pnlAutorizacion.TabIndex = 0
        '
        'lblTitAutorizacion
        '
        Me.lblTitAutorizacion.AutoSize = True
        Me.lblTitAutorizacion.Location = New System.Drawing.Point(10, 8)
        Me.lblTitAutorizacion.Name = "lblTitAutorizacion"
        Me.lblTitAutorizacion.Text = "Autorización para imprimir / exportar"
        '
        'lblAutorizacion
        '
        Me.lblAutorizacion.AutoSize = True
        Me.lblAutorizacion.Location = New System.Drawing.Point(10, 30)
        Me.lblAutorizacion.Name = "lblAutorizacion"
        '
        'lklCrearAutorizacion
        '
        Me.lklCrearAutorizacion.AutoSize = True
        Me.lklCrearAutorizacion.Location = New System.Drawing.Point(10, 52)
        Me.lklCrearAutorizacion.Name = "lklCrearAutorizacion"
        Me.lklCrearAutorizacion.TabStop = True
        '
        'lklUsuarios
        '
        Me.lklUsuarios.AutoSize = True
        Me.lklUsuarios.Location = New System.Drawing.Point(10, 74)
        Me.lklUsuarios.Name = "lklUsuarios"
        Me.lklUsuarios.TabStop = True
        Me.lklUsuarios.Text = "Usuarios autorizados"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.TabIndex = 0
        '
        'FrmReportes
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(1024, 640)
        Me.Controls.Add(Me.SplitContainer1)
        Me.KeyPreview = True
        Me.Name = "FrmReportes"
        Me.Text = "Reportes"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.spcIzq.Panel1.ResumeLayout(False)
        Me.spcIzq.Panel2.ResumeLayout(False)
        Me.spcIzq.ResumeLayout(False)
        Me.pnlAutorizacion.ResumeLayout(False)
        Me.pnlAutorizacion.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
