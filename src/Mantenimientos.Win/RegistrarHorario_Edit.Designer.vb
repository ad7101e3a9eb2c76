<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistrarHorario_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegistrarHorario_Edit))
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHorario = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cLunes = New DevExpress.XtraEditors.CheckEdit()
        Me.cMartes = New DevExpress.XtraEditors.CheckEdit()
        Me.cJueves = New DevExpress.XtraEditors.CheckEdit()
        Me.cMiercoles = New DevExpress.XtraEditors.CheckEdit()
        Me.cSabado = New DevExpress.XtraEditors.CheckEdit()
        Me.cViernes = New DevExpress.XtraEditors.CheckEdit()
        Me.cDomingo = New DevExpress.XtraEditors.CheckEdit()
        Me.eLunes = New DevExpress.XtraEditors.TimeEdit()
        Me.eMartes = New DevExpress.XtraEditors.TimeEdit()
        Me.eJueves = New DevExpress.XtraEditors.TimeEdit()
        Me.eMiercoles = New DevExpress.XtraEditors.TimeEdit()
        Me.eSabado = New DevExpress.XtraEditors.TimeEdit()
        Me.eViernes = New DevExpress.XtraEditors.TimeEdit()
        Me.eDomingo = New DevExpress.XtraEditors.TimeEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnGrabar = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.lblIncidente = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.sDomingo = New DevExpress.XtraEditors.TimeEdit()
        Me.sSabado = New DevExpress.XtraEditors.TimeEdit()
        Me.sViernes = New DevExpress.XtraEditors.TimeEdit()
        Me.sJueves = New DevExpress.XtraEditors.TimeEdit()
        Me.sMiercoles = New DevExpress.XtraEditors.TimeEdit()
        Me.sMartes = New DevExpress.XtraEditors.TimeEdit()
        Me.sLunes = New DevExpress.XtraEditors.TimeEdit()
        Me.fDomingo = New DevExpress.XtraEditors.TimeEdit()
        Me.fSabado = New DevExpress.XtraEditors.TimeEdit()
        Me.fViernes = New DevExpress.XtraEditors.TimeEdit()
        Me.fJueves = New DevExpress.XtraEditors.TimeEdit()
        Me.fMiercoles = New DevExpress.XtraEditors.TimeEdit()
        Me.fMartes = New DevExpress.XtraEditors.TimeEdit()
        Me.fLunes = New DevExpress.XtraEditors.TimeEdit()
        Me.iDomingo = New DevExpress.XtraEditors.TimeEdit()
        Me.iSabado = New DevExpress.XtraEditors.TimeEdit()
        Me.iViernes = New DevExpress.XtraEditors.TimeEdit()
        Me.iJueves = New DevExpress.XtraEditors.TimeEdit()
        Me.iMiercoles = New DevExpress.XtraEditors.TimeEdit()
        Me.iMartes = New DevExpress.XtraEditors.TimeEdit()
        Me.iLunes = New DevExpress.XtraEditors.TimeEdit()
        Me.rcDomingo = New DevExpress.XtraEditors.CheckEdit()
        Me.rcSabado = New DevExpress.XtraEditors.CheckEdit()
        Me.rcViernes = New DevExpress.XtraEditors.CheckEdit()
        Me.rcJueves = New DevExpress.XtraEditors.CheckEdit()
        Me.rcMiercoles = New DevExpress.XtraEditors.CheckEdit()
        Me.rcMartes = New DevExpress.XtraEditors.CheckEdit()
        Me.rcLunes = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHorario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cLunes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cMartes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cJueves.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cMiercoles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cSabado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cViernes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cDomingo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eLunes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eMartes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eJueves.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eMiercoles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eSabado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eViernes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eDomingo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sDomingo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sSabado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sViernes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sJueves.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMiercoles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sMartes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sLunes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fDomingo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fSabado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fViernes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fJueves.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fMiercoles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fMartes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fLunes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iDomingo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iSabado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iViernes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iJueves.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iMiercoles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iMartes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iLunes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcDomingo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcSabado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcViernes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcJueves.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcMiercoles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcMartes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcLunes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DxValidationProvider1
        '
        Me.DxValidationProvider1.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Auto
        '
        'AlertControl1
        '
        Me.AlertControl1.LookAndFeel.SkinName = "Black"
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.LookAndFeel.SkinName = "Black"
        Me.BarAndDockingController1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BarAndDockingController1.PropertiesBar.AllowLinkLighting = False
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(92, 45)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Horario: "
        '
        'txtHorario
        '
        Me.txtHorario.Location = New System.Drawing.Point(140, 42)
        Me.txtHorario.Name = "txtHorario"
        Me.txtHorario.Size = New System.Drawing.Size(513, 20)
        Me.txtHorario.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(140, 89)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(180, 23)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Horario de Trabajo"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(433, 89)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(186, 23)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "Refrigerio / Receso"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(151, 118)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl4.TabIndex = 12
        Me.LabelControl4.Text = "Entrada"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(254, 118)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl5.TabIndex = 17
        Me.LabelControl5.Text = "Salida"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(566, 118)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(17, 16)
        Me.LabelControl6.TabIndex = 23
        Me.LabelControl6.Text = "Fin"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(468, 118)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl7.TabIndex = 22
        Me.LabelControl7.Text = "Inicio"
        '
        'cLunes
        '
        Me.cLunes.Location = New System.Drawing.Point(37, 153)
        Me.cLunes.Name = "cLunes"
        Me.cLunes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cLunes.Properties.Appearance.Options.UseFont = True
        Me.cLunes.Properties.Caption = "Lunes : "
        Me.cLunes.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cLunes.Size = New System.Drawing.Size(91, 20)
        Me.cLunes.TabIndex = 24
        '
        'cMartes
        '
        Me.cMartes.Location = New System.Drawing.Point(37, 198)
        Me.cMartes.Name = "cMartes"
        Me.cMartes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cMartes.Properties.Appearance.Options.UseFont = True
        Me.cMartes.Properties.Caption = "Martes : "
        Me.cMartes.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cMartes.Size = New System.Drawing.Size(91, 20)
        Me.cMartes.TabIndex = 28
        '
        'cJueves
        '
        Me.cJueves.Location = New System.Drawing.Point(37, 280)
        Me.cJueves.Name = "cJueves"
        Me.cJueves.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cJueves.Properties.Appearance.Options.UseFont = True
        Me.cJueves.Properties.Caption = "Jueves : "
        Me.cJueves.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cJueves.Size = New System.Drawing.Size(91, 20)
        Me.cJueves.TabIndex = 34
        '
        'cMiercoles
        '
        Me.cMiercoles.Location = New System.Drawing.Point(37, 239)
        Me.cMiercoles.Name = "cMiercoles"
        Me.cMiercoles.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cMiercoles.Properties.Appearance.Options.UseFont = True
        Me.cMiercoles.Properties.Caption = "Miercoles : "
        Me.cMiercoles.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cMiercoles.Size = New System.Drawing.Size(91, 20)
        Me.cMiercoles.TabIndex = 33
        '
        'cSabado
        '
        Me.cSabado.Location = New System.Drawing.Point(37, 363)
        Me.cSabado.Name = "cSabado"
        Me.cSabado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cSabado.Properties.Appearance.Options.UseFont = True
        Me.cSabado.Properties.Caption = "Sabado : "
        Me.cSabado.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cSabado.Size = New System.Drawing.Size(91, 20)
        Me.cSabado.TabIndex = 36
        '
        'cViernes
        '
        Me.cViernes.Location = New System.Drawing.Point(37, 322)
        Me.cViernes.Name = "cViernes"
        Me.cViernes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cViernes.Properties.Appearance.Options.UseFont = True
        Me.cViernes.Properties.Caption = "Viernes : "
        Me.cViernes.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cViernes.Size = New System.Drawing.Size(91, 20)
        Me.cViernes.TabIndex = 35
        '
        'cDomingo
        '
        Me.cDomingo.Location = New System.Drawing.Point(37, 410)
        Me.cDomingo.Name = "cDomingo"
        Me.cDomingo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cDomingo.Properties.Appearance.Options.UseFont = True
        Me.cDomingo.Properties.Caption = "Domingo : "
        Me.cDomingo.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cDomingo.Size = New System.Drawing.Size(91, 20)
        Me.cDomingo.TabIndex = 41
        '
        'eLunes
        '
        Me.eLunes.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.eLunes.Location = New System.Drawing.Point(138, 152)
        Me.eLunes.Name = "eLunes"
        Me.eLunes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.eLunes.Properties.Mask.EditMask = "hh:mm tt"
        Me.eLunes.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.eLunes.Size = New System.Drawing.Size(73, 20)
        Me.eLunes.TabIndex = 46
        '
        'eMartes
        '
        Me.eMartes.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.eMartes.Location = New System.Drawing.Point(138, 198)
        Me.eMartes.Name = "eMartes"
        Me.eMartes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.eMartes.Properties.Mask.EditMask = "hh:mm tt"
        Me.eMartes.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.eMartes.Size = New System.Drawing.Size(73, 20)
        Me.eMartes.TabIndex = 47
        '
        'eJueves
        '
        Me.eJueves.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.eJueves.Location = New System.Drawing.Point(138, 281)
        Me.eJueves.Name = "eJueves"
        Me.eJueves.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.eJueves.Properties.Mask.EditMask = "hh:mm tt"
        Me.eJueves.Size = New System.Drawing.Size(73, 20)
        Me.eJueves.TabIndex = 49
        '
        'eMiercoles
        '
        Me.eMiercoles.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.eMiercoles.Location = New System.Drawing.Point(138, 238)
        Me.eMiercoles.Name = "eMiercoles"
        Me.eMiercoles.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.eMiercoles.Properties.Mask.EditMask = "hh:mm tt"
        Me.eMiercoles.Size = New System.Drawing.Size(73, 20)
        Me.eMiercoles.TabIndex = 48
        '
        'eSabado
        '
        Me.eSabado.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.eSabado.Location = New System.Drawing.Point(138, 362)
        Me.eSabado.Name = "eSabado"
        Me.eSabado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.eSabado.Properties.Mask.EditMask = "hh:mm tt"
        Me.eSabado.Size = New System.Drawing.Size(73, 20)
        Me.eSabado.TabIndex = 51
        '
        'eViernes
        '
        Me.eViernes.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.eViernes.Location = New System.Drawing.Point(138, 323)
        Me.eViernes.Name = "eViernes"
        Me.eViernes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.eViernes.Properties.Mask.EditMask = "hh:mm tt"
        Me.eViernes.Size = New System.Drawing.Size(73, 20)
        Me.eViernes.TabIndex = 50
        '
        'eDomingo
        '
        Me.eDomingo.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.eDomingo.Location = New System.Drawing.Point(138, 409)
        Me.eDomingo.Name = "eDomingo"
        Me.eDomingo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.eDomingo.Properties.Mask.EditMask = "hh:mm tt"
        Me.eDomingo.Size = New System.Drawing.Size(73, 20)
        Me.eDomingo.TabIndex = 53
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3, Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.BarDockControl2)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.lblIncidente, Me.btnSalir, Me.btnGrabar})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 50
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar2})
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnGrabar), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSalir)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DisableClose = True
        Me.Bar3.OptionsBar.DisableCustomization = True
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'btnGrabar
        '
        Me.btnGrabar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Near
        Me.btnGrabar.Caption = "Grabar [F5]"
        Me.btnGrabar.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Left
        Me.btnGrabar.Id = 47
        Me.btnGrabar.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrabar.ItemAppearance.Normal.Options.UseFont = True
        Me.btnGrabar.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.btnGrabar.LargeGlyph = CType(resources.GetObject("btnGrabar.LargeGlyph"), System.Drawing.Image)
        Me.btnGrabar.Name = "btnGrabar"
        '
        'btnSalir
        '
        Me.btnSalir.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Far
        Me.btnSalir.Caption = "Salir [ESC]"
        Me.btnSalir.CaptionAlignment = DevExpress.XtraBars.BarItemCaptionAlignment.Left
        Me.btnSalir.Id = 44
        Me.btnSalir.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.ItemAppearance.Normal.Options.UseFont = True
        Me.btnSalir.LargeGlyph = CType(resources.GetObject("btnSalir.LargeGlyph"), System.Drawing.Image)
        Me.btnSalir.Name = "btnSalir"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.FloatLocation = New System.Drawing.Point(33, 115)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.LargeGlyphColumn, Me.lblIncidente, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'lblIncidente
        '
        Me.lblIncidente.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Near
        Me.lblIncidente.Border = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblIncidente.Caption = "Horario"
        Me.lblIncidente.Glyph = CType(resources.GetObject("lblIncidente.Glyph"), System.Drawing.Image)
        Me.lblIncidente.Id = 19
        Me.lblIncidente.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncidente.ItemAppearance.Normal.Options.UseFont = True
        Me.lblIncidente.Name = "lblIncidente"
        Me.lblIncidente.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlTop.Size = New System.Drawing.Size(707, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 461)
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(707, 35)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 435)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl2.Location = New System.Drawing.Point(707, 26)
        Me.BarDockControl2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.BarDockControl2.Size = New System.Drawing.Size(0, 435)
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
        '
        'RepositoryItemMarqueeProgressBar2
        '
        Me.RepositoryItemMarqueeProgressBar2.MarqueeAnimationSpeed = 300
        Me.RepositoryItemMarqueeProgressBar2.Name = "RepositoryItemMarqueeProgressBar2"
        '
        'sDomingo
        '
        Me.sDomingo.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.sDomingo.Location = New System.Drawing.Point(235, 409)
        Me.sDomingo.Name = "sDomingo"
        Me.sDomingo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.sDomingo.Properties.Mask.EditMask = "hh:mm tt"
        Me.sDomingo.Size = New System.Drawing.Size(73, 20)
        Me.sDomingo.TabIndex = 64
        '
        'sSabado
        '
        Me.sSabado.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.sSabado.Location = New System.Drawing.Point(235, 362)
        Me.sSabado.Name = "sSabado"
        Me.sSabado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.sSabado.Properties.Mask.EditMask = "hh:mm tt"
        Me.sSabado.Size = New System.Drawing.Size(73, 20)
        Me.sSabado.TabIndex = 63
        '
        'sViernes
        '
        Me.sViernes.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.sViernes.Location = New System.Drawing.Point(235, 323)
        Me.sViernes.Name = "sViernes"
        Me.sViernes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.sViernes.Properties.Mask.EditMask = "hh:mm tt"
        Me.sViernes.Size = New System.Drawing.Size(73, 20)
        Me.sViernes.TabIndex = 62
        '
        'sJueves
        '
        Me.sJueves.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.sJueves.Location = New System.Drawing.Point(235, 281)
        Me.sJueves.Name = "sJueves"
        Me.sJueves.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.sJueves.Properties.Mask.EditMask = "hh:mm tt"
        Me.sJueves.Size = New System.Drawing.Size(73, 20)
        Me.sJueves.TabIndex = 61
        '
        'sMiercoles
        '
        Me.sMiercoles.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.sMiercoles.Location = New System.Drawing.Point(235, 238)
        Me.sMiercoles.Name = "sMiercoles"
        Me.sMiercoles.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.sMiercoles.Properties.Mask.EditMask = "hh:mm tt"
        Me.sMiercoles.Size = New System.Drawing.Size(73, 20)
        Me.sMiercoles.TabIndex = 60
        '
        'sMartes
        '
        Me.sMartes.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.sMartes.Location = New System.Drawing.Point(235, 198)
        Me.sMartes.Name = "sMartes"
        Me.sMartes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.sMartes.Properties.Mask.EditMask = "hh:mm tt"
        Me.sMartes.Size = New System.Drawing.Size(73, 20)
        Me.sMartes.TabIndex = 59
        '
        'sLunes
        '
        Me.sLunes.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.sLunes.Location = New System.Drawing.Point(235, 153)
        Me.sLunes.Name = "sLunes"
        Me.sLunes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.sLunes.Properties.Mask.EditMask = "hh:mm tt"
        Me.sLunes.Size = New System.Drawing.Size(73, 20)
        Me.sLunes.TabIndex = 58
        '
        'fDomingo
        '
        Me.fDomingo.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.fDomingo.Location = New System.Drawing.Point(546, 407)
        Me.fDomingo.Name = "fDomingo"
        Me.fDomingo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.fDomingo.Properties.Mask.EditMask = "hh:mm tt"
        Me.fDomingo.Size = New System.Drawing.Size(73, 20)
        Me.fDomingo.TabIndex = 85
        '
        'fSabado
        '
        Me.fSabado.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.fSabado.Location = New System.Drawing.Point(546, 360)
        Me.fSabado.Name = "fSabado"
        Me.fSabado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.fSabado.Properties.Mask.EditMask = "hh:mm tt"
        Me.fSabado.Size = New System.Drawing.Size(73, 20)
        Me.fSabado.TabIndex = 84
        '
        'fViernes
        '
        Me.fViernes.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.fViernes.Location = New System.Drawing.Point(546, 321)
        Me.fViernes.Name = "fViernes"
        Me.fViernes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.fViernes.Properties.Mask.EditMask = "hh:mm tt"
        Me.fViernes.Size = New System.Drawing.Size(73, 20)
        Me.fViernes.TabIndex = 83
        '
        'fJueves
        '
        Me.fJueves.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.fJueves.Location = New System.Drawing.Point(546, 279)
        Me.fJueves.Name = "fJueves"
        Me.fJueves.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.fJueves.Properties.Mask.EditMask = "hh:mm tt"
        Me.fJueves.Size = New System.Drawing.Size(73, 20)
        Me.fJueves.TabIndex = 82
        '
        'fMiercoles
        '
        Me.fMiercoles.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.fMiercoles.Location = New System.Drawing.Point(546, 236)
        Me.fMiercoles.Name = "fMiercoles"
        Me.fMiercoles.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.fMiercoles.Properties.Mask.EditMask = "hh:mm tt"
        Me.fMiercoles.Size = New System.Drawing.Size(73, 20)
        Me.fMiercoles.TabIndex = 81
        '
        'fMartes
        '
        Me.fMartes.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.fMartes.Location = New System.Drawing.Point(546, 196)
        Me.fMartes.Name = "fMartes"
        Me.fMartes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.fMartes.Properties.Mask.EditMask = "hh:mm tt"
        Me.fMartes.Size = New System.Drawing.Size(73, 20)
        Me.fMartes.TabIndex = 80
        '
        'fLunes
        '
        Me.fLunes.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.fLunes.Location = New System.Drawing.Point(546, 150)
        Me.fLunes.Name = "fLunes"
        Me.fLunes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.fLunes.Properties.Mask.EditMask = "hh:mm tt"
        Me.fLunes.Size = New System.Drawing.Size(73, 20)
        Me.fLunes.TabIndex = 79
        '
        'iDomingo
        '
        Me.iDomingo.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.iDomingo.Location = New System.Drawing.Point(449, 407)
        Me.iDomingo.Name = "iDomingo"
        Me.iDomingo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.iDomingo.Properties.Mask.EditMask = "hh:mm tt"
        Me.iDomingo.Size = New System.Drawing.Size(73, 20)
        Me.iDomingo.TabIndex = 78
        '
        'iSabado
        '
        Me.iSabado.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.iSabado.Location = New System.Drawing.Point(449, 360)
        Me.iSabado.Name = "iSabado"
        Me.iSabado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.iSabado.Properties.Mask.EditMask = "hh:mm tt"
        Me.iSabado.Size = New System.Drawing.Size(73, 20)
        Me.iSabado.TabIndex = 77
        '
        'iViernes
        '
        Me.iViernes.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.iViernes.Location = New System.Drawing.Point(449, 321)
        Me.iViernes.Name = "iViernes"
        Me.iViernes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.iViernes.Properties.Mask.EditMask = "hh:mm tt"
        Me.iViernes.Size = New System.Drawing.Size(73, 20)
        Me.iViernes.TabIndex = 76
        '
        'iJueves
        '
        Me.iJueves.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.iJueves.Location = New System.Drawing.Point(449, 279)
        Me.iJueves.Name = "iJueves"
        Me.iJueves.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.iJueves.Properties.Mask.EditMask = "hh:mm tt"
        Me.iJueves.Size = New System.Drawing.Size(73, 20)
        Me.iJueves.TabIndex = 75
        '
        'iMiercoles
        '
        Me.iMiercoles.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.iMiercoles.Location = New System.Drawing.Point(449, 236)
        Me.iMiercoles.Name = "iMiercoles"
        Me.iMiercoles.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.iMiercoles.Properties.Mask.EditMask = "hh:mm tt"
        Me.iMiercoles.Size = New System.Drawing.Size(73, 20)
        Me.iMiercoles.TabIndex = 74
        '
        'iMartes
        '
        Me.iMartes.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.iMartes.Location = New System.Drawing.Point(449, 196)
        Me.iMartes.Name = "iMartes"
        Me.iMartes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.iMartes.Properties.Mask.EditMask = "hh:mm tt"
        Me.iMartes.Size = New System.Drawing.Size(73, 20)
        Me.iMartes.TabIndex = 73
        '
        'iLunes
        '
        Me.iLunes.EditValue = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.iLunes.Location = New System.Drawing.Point(449, 150)
        Me.iLunes.Name = "iLunes"
        Me.iLunes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.iLunes.Properties.Mask.EditMask = "hh:mm tt"
        Me.iLunes.Size = New System.Drawing.Size(73, 20)
        Me.iLunes.TabIndex = 72
        '
        'rcDomingo
        '
        Me.rcDomingo.Location = New System.Drawing.Point(346, 408)
        Me.rcDomingo.Name = "rcDomingo"
        Me.rcDomingo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rcDomingo.Properties.Appearance.Options.UseFont = True
        Me.rcDomingo.Properties.Caption = ""
        Me.rcDomingo.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rcDomingo.Size = New System.Drawing.Size(91, 19)
        Me.rcDomingo.TabIndex = 71
        '
        'rcSabado
        '
        Me.rcSabado.Location = New System.Drawing.Point(346, 361)
        Me.rcSabado.Name = "rcSabado"
        Me.rcSabado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rcSabado.Properties.Appearance.Options.UseFont = True
        Me.rcSabado.Properties.Caption = ""
        Me.rcSabado.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rcSabado.Size = New System.Drawing.Size(91, 19)
        Me.rcSabado.TabIndex = 70
        '
        'rcViernes
        '
        Me.rcViernes.Location = New System.Drawing.Point(346, 320)
        Me.rcViernes.Name = "rcViernes"
        Me.rcViernes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rcViernes.Properties.Appearance.Options.UseFont = True
        Me.rcViernes.Properties.Caption = ""
        Me.rcViernes.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rcViernes.Size = New System.Drawing.Size(91, 19)
        Me.rcViernes.TabIndex = 69
        '
        'rcJueves
        '
        Me.rcJueves.Location = New System.Drawing.Point(346, 278)
        Me.rcJueves.Name = "rcJueves"
        Me.rcJueves.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rcJueves.Properties.Appearance.Options.UseFont = True
        Me.rcJueves.Properties.Caption = ""
        Me.rcJueves.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rcJueves.Size = New System.Drawing.Size(91, 19)
        Me.rcJueves.TabIndex = 68
        '
        'rcMiercoles
        '
        Me.rcMiercoles.Location = New System.Drawing.Point(346, 237)
        Me.rcMiercoles.Name = "rcMiercoles"
        Me.rcMiercoles.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rcMiercoles.Properties.Appearance.Options.UseFont = True
        Me.rcMiercoles.Properties.Caption = ""
        Me.rcMiercoles.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rcMiercoles.Size = New System.Drawing.Size(91, 19)
        Me.rcMiercoles.TabIndex = 67
        '
        'rcMartes
        '
        Me.rcMartes.Location = New System.Drawing.Point(346, 196)
        Me.rcMartes.Name = "rcMartes"
        Me.rcMartes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rcMartes.Properties.Appearance.Options.UseFont = True
        Me.rcMartes.Properties.Caption = ""
        Me.rcMartes.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rcMartes.Size = New System.Drawing.Size(91, 19)
        Me.rcMartes.TabIndex = 66
        '
        'rcLunes
        '
        Me.rcLunes.Location = New System.Drawing.Point(346, 151)
        Me.rcLunes.Name = "rcLunes"
        Me.rcLunes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rcLunes.Properties.Appearance.Options.UseFont = True
        Me.rcLunes.Properties.Caption = ""
        Me.rcLunes.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rcLunes.Size = New System.Drawing.Size(91, 19)
        Me.rcLunes.TabIndex = 65
        '
        'RegistrarHorario_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(707, 496)
        Me.Controls.Add(Me.fDomingo)
        Me.Controls.Add(Me.fSabado)
        Me.Controls.Add(Me.fViernes)
        Me.Controls.Add(Me.fJueves)
        Me.Controls.Add(Me.fMiercoles)
        Me.Controls.Add(Me.fMartes)
        Me.Controls.Add(Me.fLunes)
        Me.Controls.Add(Me.iDomingo)
        Me.Controls.Add(Me.iSabado)
        Me.Controls.Add(Me.iViernes)
        Me.Controls.Add(Me.iJueves)
        Me.Controls.Add(Me.iMiercoles)
        Me.Controls.Add(Me.iMartes)
        Me.Controls.Add(Me.iLunes)
        Me.Controls.Add(Me.rcDomingo)
        Me.Controls.Add(Me.rcSabado)
        Me.Controls.Add(Me.rcViernes)
        Me.Controls.Add(Me.rcJueves)
        Me.Controls.Add(Me.rcMiercoles)
        Me.Controls.Add(Me.rcMartes)
        Me.Controls.Add(Me.rcLunes)
        Me.Controls.Add(Me.sDomingo)
        Me.Controls.Add(Me.sSabado)
        Me.Controls.Add(Me.sViernes)
        Me.Controls.Add(Me.sJueves)
        Me.Controls.Add(Me.sMiercoles)
        Me.Controls.Add(Me.sMartes)
        Me.Controls.Add(Me.sLunes)
        Me.Controls.Add(Me.eDomingo)
        Me.Controls.Add(Me.eSabado)
        Me.Controls.Add(Me.eViernes)
        Me.Controls.Add(Me.eJueves)
        Me.Controls.Add(Me.eMiercoles)
        Me.Controls.Add(Me.eMartes)
        Me.Controls.Add(Me.eLunes)
        Me.Controls.Add(Me.cDomingo)
        Me.Controls.Add(Me.cSabado)
        Me.Controls.Add(Me.cViernes)
        Me.Controls.Add(Me.cJueves)
        Me.Controls.Add(Me.cMiercoles)
        Me.Controls.Add(Me.cMartes)
        Me.Controls.Add(Me.cLunes)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtHorario)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "RegistrarHorario_Edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RegistrarHorario_Edit"
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHorario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cLunes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cMartes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cJueves.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cMiercoles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSabado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cViernes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cDomingo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eLunes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eMartes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eJueves.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eMiercoles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eSabado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eViernes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eDomingo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sDomingo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSabado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sViernes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sJueves.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMiercoles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMartes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLunes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fDomingo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fSabado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fViernes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fJueves.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fMiercoles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fMartes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fLunes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iDomingo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iSabado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iViernes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iJueves.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iMiercoles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iMartes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iLunes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcDomingo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcSabado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcViernes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcJueves.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcMiercoles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcMartes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcLunes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHorario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cMartes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cLunes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cSabado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cViernes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cJueves As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cMiercoles As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cDomingo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents eDomingo As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents eSabado As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents eViernes As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents eJueves As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents eMiercoles As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents eMartes As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents eLunes As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents lblIncidente As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents fDomingo As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents fSabado As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents fViernes As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents fJueves As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents fMiercoles As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents fMartes As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents fLunes As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents iDomingo As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents iSabado As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents iViernes As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents iJueves As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents iMiercoles As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents iMartes As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents iLunes As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents rcDomingo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rcSabado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rcViernes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rcJueves As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rcMiercoles As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rcMartes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rcLunes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents sDomingo As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents sSabado As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents sViernes As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents sJueves As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents sMiercoles As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents sMartes As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents sLunes As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents RepositoryItemMarqueeProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
End Class
