' The lost parts of InitializeComponent that placed the header of the form (customer,
' document, date, seller, distribution order, notes) between the document row and the grid, with their captions,
' and docked the bars' dock controls (the bottom one holds the Agregar/Eliminar/Guardar/Salir bar).
' The finders' kinds follow what the code reads from them: the customer's numero_identidad and direccion, the
' seller's code (Idvendedor) and the order's idvendedor.
Partial Class ControlActivosEdit

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Width = 0
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Width = 0
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(28, 40)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Cliente :"
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(470, 40)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "RUC / DNI :"
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(725, 40)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Fecha :"
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(28, 66)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "Dirección :"
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(28, 92)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Text = "Vendedor :"
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(470, 92)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Text = "O. Distrib. :"
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(28, 118)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Text = "Glosa :"
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(470, 118)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Text = "Referencia :"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.cboClientes.Location = New System.Drawing.Point(106, 37)
        Me.cboClientes.Name = "cboClientes"
        Me.cboClientes.Size = New System.Drawing.Size(350, 22)
        Me.cboClientes.TabIndex = 1
        Me.cboClientes.CargarTodo = True
        Me.cboClientes.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Clientes
        Me.txtRuc.Location = New System.Drawing.Point(560, 37)
        Me.txtRuc.Name = "txtRuc"
        Me.txtRuc.Size = New System.Drawing.Size(150, 22)
        Me.txtRuc.TabIndex = 2
        Me.deFechaInicio.Location = New System.Drawing.Point(790, 37)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Size = New System.Drawing.Size(120, 22)
        Me.deFechaInicio.TabIndex = 3
        Me.txtDireccion.Location = New System.Drawing.Point(106, 63)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(604, 22)
        Me.txtDireccion.TabIndex = 4
        Me.cboVendedor.Location = New System.Drawing.Point(106, 89)
        Me.cboVendedor.Name = "cboVendedor"
        Me.cboVendedor.Size = New System.Drawing.Size(350, 22)
        Me.cboVendedor.TabIndex = 5
        Me.cboVendedor.CargarTodo = True
        Me.cboVendedor.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.Vendedores
        Me.cboOrdenDistribucion.Location = New System.Drawing.Point(560, 89)
        Me.cboOrdenDistribucion.Name = "cboOrdenDistribucion"
        Me.cboOrdenDistribucion.Size = New System.Drawing.Size(350, 22)
        Me.cboOrdenDistribucion.TabIndex = 6
        Me.cboOrdenDistribucion.CargarTodo = True
        Me.cboOrdenDistribucion.TipoBusqueda = TelviZo.BusinessEntities.General.eBusqueda_Nuevo.orden_distribucion
        Me.txtGlosa.Location = New System.Drawing.Point(106, 115)
        Me.txtGlosa.Name = "txtGlosa"
        Me.txtGlosa.Size = New System.Drawing.Size(350, 22)
        Me.txtGlosa.TabIndex = 7
        Me.txtReferencia.Location = New System.Drawing.Point(560, 115)
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Size = New System.Drawing.Size(350, 22)
        Me.txtReferencia.TabIndex = 8
        Me.txtRuc.Properties.ReadOnly = True
        Me.txtDireccion.Properties.ReadOnly = True
        Me.cboSeries.Location = New System.Drawing.Point(290, 9)
        Me.cboSeries.Name = "cboSeries"
        Me.cboSeries.Properties.DisplayMember = "serie"
        Me.cboSeries.Properties.ValueMember = "numero_serie"
        Me.txtNumero_documento.Location = New System.Drawing.Point(401, 9)
        Me.txtNumero_documento.Name = "txtNumero_documento"
        Me.txtNumero_documento.Size = New System.Drawing.Size(110, 22)
    End Sub
End Class
