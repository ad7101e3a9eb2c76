Partial Class ListaPrecioEdit
  Inherits DevExpress.XtraEditors.XtraForm

  'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
  'Se puede modificar usando el Diseñador de Windows Forms.  
  'No lo modifique con el editor de código.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart4()
    '
    'chExportaciones
    '
    Me.chExportaciones.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.chExportaciones.Properties.Appearance.Options.UseFont = True
    Me.chExportaciones.Properties.Appearance.Options.UseTextOptions = True
    Me.chExportaciones.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.chExportaciones.Properties.Caption = "Exportaciones"
    Me.chExportaciones.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style9
    Me.chExportaciones.Properties.LookAndFeel.SkinName = "Black"
    Me.chExportaciones.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
    Me.chExportaciones.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.chExportaciones.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
    Me.chExportaciones.Properties.ValueChecked = "S"
    Me.chExportaciones.Properties.ValueUnchecked = "N"
    Me.chExportaciones.Size = New System.Drawing.Size(163, 22)
    Me.chExportaciones.TabIndex = 19
    Me.chExportaciones.Visible = False
    '
    'chPtoVta
    '
    Me.chPtoVta.EditValue = "N"
    Me.chPtoVta.Location = New System.Drawing.Point(612, 15)
    Me.chPtoVta.Margin = New System.Windows.Forms.Padding(4)
    Me.chPtoVta.Name = "chPtoVta"
    Me.chPtoVta.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.chPtoVta.Properties.Appearance.Options.UseFont = True
    Me.chPtoVta.Properties.Appearance.Options.UseTextOptions = True
    Me.chPtoVta.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.chPtoVta.Properties.Caption = "PuntoVenta"
    Me.chPtoVta.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style9
    Me.chPtoVta.Properties.LookAndFeel.SkinName = "Black"
    Me.chPtoVta.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
    Me.chPtoVta.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.chPtoVta.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
    Me.chPtoVta.Properties.ValueChecked = "S"
    Me.chPtoVta.Properties.ValueUnchecked = "N"
    Me.chPtoVta.Size = New System.Drawing.Size(130, 22)
    Me.chPtoVta.TabIndex = 18
    Me.chPtoVta.Visible = False
    '
    'chVigente
    '
    Me.chVigente.EditValue = "N"
    Me.chVigente.Location = New System.Drawing.Point(612, 52)
    Me.chVigente.Margin = New System.Windows.Forms.Padding(4)
    Me.chVigente.Name = "chVigente"
    Me.chVigente.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.chVigente.Properties.Appearance.Options.UseFont = True
    Me.chVigente.Properties.Appearance.Options.UseTextOptions = True
    Me.chVigente.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.chVigente.Properties.Caption = "Vigente"
    Me.chVigente.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style9
    Me.chVigente.Properties.LookAndFeel.SkinName = "Black"
    Me.chVigente.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
    Me.chVigente.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.chVigente.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
    Me.chVigente.Properties.ValueChecked = "S"
    Me.chVigente.Properties.ValueUnchecked = "N"
    Me.chVigente.Size = New System.Drawing.Size(93, 22)
    Me.chVigente.TabIndex = 17
    Me.chVigente.Visible = False
    '
    'chPrecioEdit
    '
    Me.chPrecioEdit.EditValue = "N"
    Me.chPrecioEdit.Location = New System.Drawing.Point(97, 87)
    Me.chPrecioEdit.Margin = New System.Windows.Forms.Padding(4)
    Me.chPrecioEdit.Name = "chPrecioEdit"
    Me.chPrecioEdit.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.chPrecioEdit.Properties.Appearance.Options.UseFont = True
    Me.chPrecioEdit.Properties.Appearance.Options.UseTextOptions = True
    Me.chPrecioEdit.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.chPrecioEdit.Properties.Caption = "Permitir editar precios       (Digitando)"
    Me.chPrecioEdit.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style9
    Me.chPrecioEdit.Properties.LookAndFeel.SkinName = "Black"
    Me.chPrecioEdit.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
    Me.chPrecioEdit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.chPrecioEdit.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
    Me.chPrecioEdit.Properties.ValueChecked = "S"
    Me.chPrecioEdit.Properties.ValueUnchecked = "N"
    Me.chPrecioEdit.Size = New System.Drawing.Size(298, 22)
    Me.chPrecioEdit.TabIndex = 20
    '
    'chDsctoEdit
    '
    Me.chDsctoEdit.EditValue = "N"
    Me.chDsctoEdit.Location = New System.Drawing.Point(97, 118)
    Me.chDsctoEdit.Margin = New System.Windows.Forms.Padding(4)
    Me.chDsctoEdit.Name = "chDsctoEdit"
    Me.chDsctoEdit.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.chDsctoEdit.Properties.Appearance.Options.UseFont = True
    Me.chDsctoEdit.Properties.Appearance.Options.UseTextOptions = True
    Me.chDsctoEdit.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.chDsctoEdit.Properties.Caption = "Permitir editar descuentos (Digitando)"
    Me.chDsctoEdit.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style9
    Me.chDsctoEdit.Properties.LookAndFeel.SkinName = "Black"
    Me.chDsctoEdit.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
    Me.chDsctoEdit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.chDsctoEdit.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
    Me.chDsctoEdit.Properties.ValueChecked = "S"
    Me.chDsctoEdit.Properties.ValueUnchecked = "N"
    Me.chDsctoEdit.Size = New System.Drawing.Size(301, 22)
    Me.chDsctoEdit.TabIndex = 21
    '
    'rgFiltro
    '
    Me.rgFiltro.Location = New System.Drawing.Point(32, 107)
    Me.rgFiltro.Margin = New System.Windows.Forms.Padding(4)
    Me.rgFiltro.MenuManager = Me.BarManager1
    Me.rgFiltro.Name = "rgFiltro"
    Me.rgFiltro.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.rgFiltro.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
    Me.rgFiltro.Properties.Appearance.Options.UseBackColor = True
    Me.rgFiltro.Properties.Appearance.Options.UseFont = True
    Me.rgFiltro.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.rgFiltro.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Codigo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Descripcion"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Codigo de Barras"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Todos")})
    Me.rgFiltro.Size = New System.Drawing.Size(625, 31)
    Me.rgFiltro.TabIndex = 232
    '
    'txtFlitro
    '
    Me.txtFlitro.EditValue = ""
    Me.txtFlitro.EnterMoveNextControl = True
    Me.txtFlitro.Location = New System.Drawing.Point(116, 75)
    Me.txtFlitro.Margin = New System.Windows.Forms.Padding(4)
    Me.txtFlitro.Name = "txtFlitro"
    Me.txtFlitro.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
    Me.txtFlitro.Properties.Appearance.Options.UseFont = True
    Me.txtFlitro.Properties.Appearance.Options.UseTextOptions = True
    Me.txtFlitro.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.txtFlitro.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtFlitro.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.txtFlitro.Properties.AppearanceReadOnly.Options.UseTextOptions = True
    Me.txtFlitro.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.txtFlitro.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
    Me.txtFlitro.Properties.LookAndFeel.SkinName = "Black"
    Me.txtFlitro.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.txtFlitro.Properties.MaxLength = 150
    Me.txtFlitro.Size = New System.Drawing.Size(457, 22)
    Me.txtFlitro.TabIndex = 231
    '
    'cbMarca
    '
    Me.cbMarca.EditValue = ""
    Me.cbMarca.EnterMoveNextControl = True
    Me.cbMarca.Location = New System.Drawing.Point(579, 40)
    Me.cbMarca.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
    Me.cbMarca.MenuManager = Me.BarManager1
    Me.cbMarca.Name = "cbMarca"
    Me.cbMarca.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
    Me.cbMarca.Properties.Appearance.Options.UseFont = True
    Me.cbMarca.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
    Me.cbMarca.Properties.AppearanceDropDown.Options.UseFont = True
    Me.cbMarca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cbMarca.Properties.DisplayMember = "marca"
    Me.cbMarca.Properties.LookAndFeel.SkinName = "Black"
    Me.cbMarca.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.cbMarca.Properties.NullText = " [ Todas las Marcas ]"
    Me.cbMarca.Properties.PopupFormMinSize = New System.Drawing.Size(200, 200)
    Me.cbMarca.Properties.PopupFormSize = New System.Drawing.Size(200, 200)
    Me.cbMarca.Properties.SelectAllItemCaption = " [ Todas las Marcas ]"
    Me.cbMarca.Properties.ShowButtons = False
    Me.cbMarca.Properties.ShowPopupCloseButton = False
    Me.cbMarca.Properties.ValueMember = "codigo_marca"
    Me.cbMarca.Size = New System.Drawing.Size(306, 22)
    Me.cbMarca.TabIndex = 218
    '
    'cbLinea
    '
    Me.cbLinea.EditValue = ""
    Me.cbLinea.EnterMoveNextControl = True
    Me.cbLinea.Location = New System.Drawing.Point(579, 6)
    Me.cbLinea.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
    Me.cbLinea.MenuManager = Me.BarManager1
    Me.cbLinea.Name = "cbLinea"
    Me.cbLinea.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
    Me.cbLinea.Properties.Appearance.Options.UseFont = True
    Me.cbLinea.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
    Me.cbLinea.Properties.AppearanceDropDown.Options.UseFont = True
    Me.cbLinea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cbLinea.Properties.DisplayMember = "linea"
    Me.cbLinea.Properties.LookAndFeel.SkinName = "Black"
    Me.cbLinea.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.cbLinea.Properties.NullText = " [ Todas las Lineas ]"
    Me.cbLinea.Properties.PopupFormMinSize = New System.Drawing.Size(200, 200)
    Me.cbLinea.Properties.PopupFormSize = New System.Drawing.Size(200, 200)
    Me.cbLinea.Properties.SelectAllItemCaption = " [ Todas las Lineas ]"
    Me.cbLinea.Properties.ShowButtons = False
    Me.cbLinea.Properties.ShowPopupCloseButton = False
    Me.cbLinea.Properties.ValueMember = "codigo_linea"
    Me.cbLinea.Size = New System.Drawing.Size(306, 22)
    Me.cbLinea.TabIndex = 217
    '
    'cbTemporada
    '
    Me.cbTemporada.EditValue = ""
    Me.cbTemporada.EnterMoveNextControl = True
    Me.cbTemporada.Location = New System.Drawing.Point(116, 41)
    Me.cbTemporada.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
    Me.cbTemporada.MenuManager = Me.BarManager1
    Me.cbTemporada.Name = "cbTemporada"
    Me.cbTemporada.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
    Me.cbTemporada.Properties.Appearance.Options.UseFont = True
    Me.cbTemporada.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!)
    Me.cbTemporada.Properties.AppearanceDropDown.Options.UseFont = True
    Me.cbTemporada.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cbTemporada.Properties.DisplayMember = "temporada"
    Me.cbTemporada.Properties.LookAndFeel.SkinName = "Black"
    Me.cbTemporada.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.cbTemporada.Properties.NullText = " [ Todas las Temporadas ]"
    Me.cbTemporada.Properties.PopupFormMinSize = New System.Drawing.Size(200, 200)
    Me.cbTemporada.Properties.PopupFormSize = New System.Drawing.Size(200, 200)
    Me.cbTemporada.Properties.SelectAllItemCaption = " [ Todas las Temporadas ]"
    Me.cbTemporada.Properties.ShowButtons = False
    Me.cbTemporada.Properties.ShowPopupCloseButton = False
    Me.cbTemporada.Properties.ValueMember = "codigotemporada"
    Me.cbTemporada.Size = New System.Drawing.Size(306, 22)
    Me.cbTemporada.TabIndex = 216
    '
    'cbCategoria
    '
    Me.cbCategoria.EnterMoveNextControl = True
    Me.cbCategoria.Location = New System.Drawing.Point(116, 6)
    Me.cbCategoria.Margin = New System.Windows.Forms.Padding(4)
    Me.cbCategoria.Name = "cbCategoria"
    Me.cbCategoria.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cbCategoria.Properties.Appearance.Options.UseFont = True
    Me.cbCategoria.Properties.Appearance.Options.UseTextOptions = True
    Me.cbCategoria.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.cbCategoria.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cbCategoria.Properties.AppearanceDropDown.Options.UseFont = True
    Me.cbCategoria.Properties.AppearanceDropDown.Options.UseTextOptions = True
    Me.cbCategoria.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.cbCategoria.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cbCategoria.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("codigo_categoria", "codigo_categoria", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("categoria", "categoria")})
    Me.cbCategoria.Properties.DisplayMember = "categoria"
    Me.cbCategoria.Properties.LookAndFeel.SkinName = "Black"
    Me.cbCategoria.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.cbCategoria.Properties.NullText = " [ Todas las Categorias ]"
    Me.cbCategoria.Properties.ShowFooter = False
    Me.cbCategoria.Properties.ShowHeader = False
    Me.cbCategoria.Properties.ValueMember = "codigo_categoria"
    Me.cbCategoria.Size = New System.Drawing.Size(306, 22)
    Me.cbCategoria.TabIndex = 207
    '
    'LabelControl1
    '
    Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl1.Location = New System.Drawing.Point(269, 55)
    Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.LabelControl1.Name = "LabelControl1"
    Me.LabelControl1.Size = New System.Drawing.Size(54, 16)
    Me.LabelControl1.TabIndex = 117
    Me.LabelControl1.Text = "Moneda :"
    '
    'LabelControl9
    '
    Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl9.Location = New System.Drawing.Point(46, 19)
    Me.LabelControl9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.LabelControl9.Name = "LabelControl9"
    Me.LabelControl9.Size = New System.Drawing.Size(36, 16)
    Me.LabelControl9.TabIndex = 115
    Me.LabelControl9.Text = "Lista :"
    '
    'LabelControl10
    '
    Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl10.Location = New System.Drawing.Point(12, 56)
    Me.LabelControl10.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.LabelControl10.Name = "LabelControl10"
    Me.LabelControl10.Size = New System.Drawing.Size(64, 16)
    Me.LabelControl10.TabIndex = 116
    Me.LabelControl10.Text = "Abreviado :"
    '
    'LabelControl3
    '
    Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl3.Location = New System.Drawing.Point(511, 122)
    Me.LabelControl3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.LabelControl3.Name = "LabelControl3"
    Me.LabelControl3.Size = New System.Drawing.Size(59, 16)
    Me.LabelControl3.TabIndex = 119
    Me.LabelControl3.Text = "Almacen :"
    Me.LabelControl3.Visible = False
    '
    'XtraTabControl2
    '
    Me.XtraTabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.XtraTabControl2.AppearancePage.Header.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XtraTabControl2.AppearancePage.Header.Options.UseFont = True
    Me.XtraTabControl2.AppearancePage.Header.Options.UseTextOptions = True
    Me.XtraTabControl2.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.XtraTabControl2.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[False]
    Me.XtraTabControl2.HeaderButtons = DevExpress.XtraTab.TabButtons.None
    Me.XtraTabControl2.Location = New System.Drawing.Point(0, 0)
    Me.XtraTabControl2.LookAndFeel.SkinName = "Black"
    Me.XtraTabControl2.LookAndFeel.UseDefaultLookAndFeel = False
    Me.XtraTabControl2.Margin = New System.Windows.Forms.Padding(4)
    Me.XtraTabControl2.Name = "XtraTabControl2"
    Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage4
    Me.XtraTabControl2.Size = New System.Drawing.Size(1112, 192)
    Me.XtraTabControl2.TabIndex = 220
    Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage4, Me.XtraTabPage5})
    '
    'XtraTabPage4
    '
    Me.XtraTabPage4.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XtraTabPage4.Appearance.Header.Options.UseFont = True
    Me.XtraTabPage4.Appearance.Header.Options.UseTextOptions = True
    Me.XtraTabPage4.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.XtraTabPage4.Controls.Add(Me.chMaestro)
    Me.XtraTabPage4.Controls.Add(Me.cbAlmacen)
    Me.XtraTabPage4.Controls.Add(Me.LabelControl3)
    Me.XtraTabPage4.Controls.Add(Me.chPrecioEdit)
    Me.XtraTabPage4.Controls.Add(Me.chDsctoEdit)
    Me.XtraTabPage4.Controls.Add(Me.chExportaciones)
    Me.XtraTabPage4.Controls.Add(Me.cbMoneda)
    Me.XtraTabPage4.Controls.Add(Me.chPtoVta)
    Me.XtraTabPage4.Controls.Add(Me.chVigente)
    Me.XtraTabPage4.Controls.Add(Me.LabelControl1)
    Me.XtraTabPage4.Controls.Add(Me.LabelControl9)
    Me.XtraTabPage4.Controls.Add(Me.txtDesc)
    Me.XtraTabPage4.Controls.Add(Me.LabelControl10)
    Me.XtraTabPage4.Controls.Add(Me.txtAbrev)
    Me.XtraTabPage4.Margin = New System.Windows.Forms.Padding(4)
    Me.XtraTabPage4.Name = "XtraTabPage4"
    Me.XtraTabPage4.Size = New System.Drawing.Size(1107, 163)
    Me.XtraTabPage4.Text = "Lista de Precios"
    '
    'chMaestro
    '
    Me.chMaestro.EditValue = "N"
    Me.chMaestro.Location = New System.Drawing.Point(513, 87)
    Me.chMaestro.Margin = New System.Windows.Forms.Padding(4)
    Me.chMaestro.Name = "chMaestro"
    Me.chMaestro.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.chMaestro.Properties.Appearance.Options.UseFont = True
    Me.chMaestro.Properties.Appearance.Options.UseTextOptions = True
    Me.chMaestro.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.chMaestro.Properties.Caption = "Maestro"
    Me.chMaestro.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style9
    Me.chMaestro.Properties.LookAndFeel.SkinName = "Black"
    Me.chMaestro.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
    Me.chMaestro.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.chMaestro.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
    Me.chMaestro.Properties.ValueChecked = "S"
    Me.chMaestro.Properties.ValueUnchecked = "N"
    Me.chMaestro.Size = New System.Drawing.Size(298, 22)
    Me.chMaestro.TabIndex = 121
    '
    'XtraTabPage5
    '
    Me.XtraTabPage5.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
    Me.XtraTabPage5.Appearance.Header.Options.UseFont = True
    Me.XtraTabPage5.Appearance.Header.Options.UseTextOptions = True
    Me.XtraTabPage5.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.XtraTabPage5.Controls.Add(Me.rgFiltro)
    Me.XtraTabPage5.Controls.Add(Me.txtFlitro)
    Me.XtraTabPage5.Controls.Add(Me.LabelControl4)
    Me.XtraTabPage5.Controls.Add(Me.LabelControl2)
    Me.XtraTabPage5.Controls.Add(Me.cbMarca)
    Me.XtraTabPage5.Controls.Add(Me.cbLinea)
    Me.XtraTabPage5.Controls.Add(Me.cbTemporada)
    Me.XtraTabPage5.Controls.Add(Me.rgFlag)
    Me.XtraTabPage5.Controls.Add(Me.cbCategoria)
    Me.XtraTabPage5.Controls.Add(Me.LabelControl8)
    Me.XtraTabPage5.Controls.Add(Me.btnListar)
    Me.XtraTabPage5.Controls.Add(Me.LabelControl6)
    Me.XtraTabPage5.Controls.Add(Me.LabelControl7)
    Me.XtraTabPage5.Margin = New System.Windows.Forms.Padding(4)
    Me.XtraTabPage5.Name = "XtraTabPage5"
    Me.XtraTabPage5.Size = New System.Drawing.Size(1107, 163)
    Me.XtraTabPage5.Text = "Filtros"
    '
    'LabelControl4
    '
    Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
    Me.LabelControl4.Location = New System.Drawing.Point(32, 79)
    Me.LabelControl4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.LabelControl4.Name = "LabelControl4"
    Me.LabelControl4.Size = New System.Drawing.Size(63, 16)
    Me.LabelControl4.TabIndex = 233
    Me.LabelControl4.Text = "Filtrar por :"
    '
    'LabelControl2
    '
    Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl2.Location = New System.Drawing.Point(519, 43)
    Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4)
    Me.LabelControl2.Name = "LabelControl2"
    Me.LabelControl2.Size = New System.Drawing.Size(44, 16)
    Me.LabelControl2.TabIndex = 219
    Me.LabelControl2.Text = "Marca :"
    '
    'LabelControl8
    '
    Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl8.Location = New System.Drawing.Point(32, 10)
    Me.LabelControl8.Margin = New System.Windows.Forms.Padding(4)
    Me.LabelControl8.Name = "LabelControl8"
    Me.LabelControl8.Size = New System.Drawing.Size(63, 16)
    Me.LabelControl8.TabIndex = 211
    Me.LabelControl8.Text = "Categoria :"
    '
    'btnListar
    '
    Me.btnListar.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnListar.Appearance.Options.UseFont = True
    Me.btnListar.Location = New System.Drawing.Point(958, 92)
    Me.btnListar.Margin = New System.Windows.Forms.Padding(4)
    Me.btnListar.Name = "btnListar"
    Me.btnListar.Size = New System.Drawing.Size(122, 33)
    Me.btnListar.TabIndex = 214
    Me.btnListar.Text = "&Listar"
    '
    'LabelControl6
    '
    Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl6.Location = New System.Drawing.Point(21, 45)
    Me.LabelControl6.Margin = New System.Windows.Forms.Padding(4)
    Me.LabelControl6.Name = "LabelControl6"
    Me.LabelControl6.Size = New System.Drawing.Size(72, 16)
    Me.LabelControl6.TabIndex = 213
    Me.LabelControl6.Text = "Temporada :"
    '
    'LabelControl7
    '
    Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl7.Location = New System.Drawing.Point(526, 10)
    Me.LabelControl7.Margin = New System.Windows.Forms.Padding(4)
    Me.LabelControl7.Name = "LabelControl7"
    Me.LabelControl7.Size = New System.Drawing.Size(39, 16)
    Me.LabelControl7.TabIndex = 212
    Me.LabelControl7.Text = "Linea :"
    '
    'BackgroundWorker1
    '
    Me.BackgroundWorker1.WorkerSupportsCancellation = True
    '
    'BackgroundWorker2
    '
    Me.BackgroundWorker2.WorkerSupportsCancellation = True
    '
    'BackgroundWorker4
    '
    Me.BackgroundWorker4.WorkerSupportsCancellation = True
    '
    'Appearance
    '
    Me.Appearance.Options.UseFont = True
    '
    'ListaPrecioEdit
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.cmdSalir
    Me.ClientSize = New System.Drawing.Size(1112, 754)
    Me.Controls.Add(Me.XtraTabControl2)
    Me.Controls.Add(Me.XtraTabControl1)
    Me.Controls.Add(Me.cmdSalir)
    Me.Controls.Add(Me.barDockControlLeft)
    Me.Controls.Add(Me.barDockControlRight)
    Me.Controls.Add(Me.barDockControlBottom)
    Me.Controls.Add(Me.barDockControlTop)
    Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.LookAndFeel.SkinName = "Black"
    Me.LookAndFeel.UseDefaultLookAndFeel = False
    Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "ListaPrecioEdit"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Lista de Precios"
    CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DigitalBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.XtraTabControl1.ResumeLayout(False)
    Me.XtraTabPage1.ResumeLayout(False)
    CType(Me.gcProductos, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ContextMenuStrip1.ResumeLayout(False)
    CType(Me.gvProductos, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txt_pro, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.check_pro, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ch_pro, System.ComponentModel.ISupportInitialize).EndInit()
    Me.XtraTabPage2.ResumeLayout(False)
    CType(Me.gcGenericos, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ContextMenuStrip2.ResumeLayout(False)
    CType(Me.gvGenericos, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ch_Gen, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txt_gen, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.check_gen, System.ComponentModel.ISupportInitialize).EndInit()
    Me.XtraTabPage3.ResumeLayout(False)
    CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ContextMenuStrip4.ResumeLayout(False)
    CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ch_tem, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gcLineas, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ContextMenuStrip3.ResumeLayout(False)
    CType(Me.gvLineas, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ch_lin, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txt_lin, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cbMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cbAlmacen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.rgFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAbrev.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chExportaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chPtoVta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chVigente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chPrecioEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chDsctoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.rgFiltro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtFlitro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cbMarca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cbLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cbTemporada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cbCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.XtraTabControl2.ResumeLayout(False)
    Me.XtraTabPage4.ResumeLayout(False)
    Me.XtraTabPage4.PerformLayout()
    CType(Me.chMaestro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.XtraTabPage5.ResumeLayout(False)
    Me.XtraTabPage5.PerformLayout()
    Me.ResumeLayout(False)

  End Sub


End Class
