' Lets the user pick which kind of product to create and opens the matching editor form set by the
' caller. On load, each option in rgProductos is enabled from the user's query rights, and the
' lowest enabled option is preselected. On accept, the chosen editor is shown modally, and its
' codigo_padre is copied into Codigo_padre before this form closes.
Imports DevExpress.XtraBars
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic

Public Class NuevoProducto

    ''' <summary>
    ''' The "S"/other string flags are exposed through properties; _flag_productosTerminado_padre is
    ''' set only by option 5 in btnAceptar_ItemClick.
    ''' </summary>
    Private _codigo_padre, _flag_productosTerminado, _flag_productosTerminado_padre, _flag_telas, _flag_avios, _flag_otros As String
    ''' <summary>
    ''' The caller assigns these editor forms before showing this form. btnAceptar_ItemClick shows
    ''' whichever one matches the selected option.
    ''' </summary>
    Private _form_productoTerminado, _form_telas, _form_avios, _form_otros As DevExpress.XtraEditors.XtraForm

    Public Property Form_avios As DevExpress.XtraEditors.XtraForm
        Get
            Return _form_avios
        End Get
        Set(ByVal value As DevExpress.XtraEditors.XtraForm)
            _form_avios = value
        End Set
    End Property

    Public Property Form_otros As DevExpress.XtraEditors.XtraForm
        Get
            Return _form_otros
        End Get
        Set(ByVal value As DevExpress.XtraEditors.XtraForm)
            _form_otros = value
        End Set
    End Property

    Public Property Form_telas As DevExpress.XtraEditors.XtraForm
        Get
            Return _form_telas
        End Get
        Set(ByVal value As DevExpress.XtraEditors.XtraForm)
            _form_telas = value
        End Set
    End Property

    Public Property Form_productoTerminado As DevExpress.XtraEditors.XtraForm
        Get
            Return _form_productoTerminado
        End Get
        Set(ByVal value As DevExpress.XtraEditors.XtraForm)
            _form_productoTerminado = value
        End Set
    End Property

    Public Property Flag_productosTerminado As String
        Get
            Return _flag_productosTerminado
        End Get
        Set(ByVal value As String)
            _flag_productosTerminado = value
        End Set
    End Property

    Public Property Flag_telas As String
        Get
            Return _flag_telas
        End Get
        Set(ByVal value As String)
            _flag_telas = value
        End Set
    End Property

    Public Property Flag_avios As String
        Get
            Return _flag_avios
        End Get
        Set(ByVal value As String)
            _flag_avios = value
        End Set
    End Property

    Public Property Flag_otros As String
        Get
            Return _flag_otros
        End Get
        Set(ByVal value As String)
            _flag_otros = value
        End Set
    End Property

    Public Property Codigo_padre As String
        Get
            Return _codigo_padre
        End Get
        Set(ByVal value As String)
            _codigo_padre = value
        End Set
    End Property

    Private Sub btnAceptar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        ' Form_mostrar is typed Object, so Solo_Padre and codigo_padre below are resolved late, at
        ' run time, on the actual form.
        Dim Form_mostrar = Nothing
        ' Options 1 and 5 both open the finished-product editor; 5 also marks it to work on the
        ' parent only.
        Select Case rgProductos.EditValue
            Case 1
                Form_mostrar = Form_productoTerminado
            Case 2
                Form_mostrar = Form_telas
            Case 3
                Form_mostrar = Form_avios
            Case 4
                Form_mostrar = Form_otros
            Case 5
                Form_mostrar = Form_productoTerminado
                _flag_productosTerminado_padre = "S"
        End Select

        If _flag_productosTerminado_padre = "S" Then
            Form_mostrar.Solo_Padre = "S"
        End If

        ' ShowDialog blocks until the editor closes, so codigo_padre is read only after the user
        ' has finished in it.
        Form_mostrar.ShowDialog()
        Codigo_padre = Form_mostrar.codigo_padre
        Me.Close()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rights must be applied first, because the preselection below reads each item's Enabled
    ''' state.
    ''' </summary>
    Private Sub NuevoProducto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        valida_usuario()
        ' -1 marks "nothing selectable"; it stays so only if every checked item is disabled.
        rgProductos.EditValue = -1

        ' Checks run from the highest index down, so the last enabled one wins. For example, with
        ' items 2 and 3 enabled, 3 is set first and then overwritten by 2. Item 1 is never checked
        ' here.
        If rgProductos.Properties.Items(4).Enabled = True Then
            rgProductos.EditValue = 4
            rgProductos.SelectedIndex = 4
        End If

        If rgProductos.Properties.Items(3).Enabled = True Then
            rgProductos.EditValue = 3
            rgProductos.SelectedIndex = 3
        End If

        If rgProductos.Properties.Items(2).Enabled = True Then
            rgProductos.EditValue = 2
            rgProductos.SelectedIndex = 2
        End If

        If rgProductos.Properties.Items(0).Enabled = True Then
            rgProductos.EditValue = 1
            rgProductos.SelectedIndex = 0
        End If

        If rgProductos.EditValue = -1 Then
            btnAceptar.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' IIf yields 1 or 0, which converts to True or False for Enabled. Items 0 and 1 share the same
    ''' MAEPRO rights check, so they are always enabled together.
    ''' </summary>
    Sub valida_usuario()
        rgProductos.Properties.Items(0).Enabled = IIf(UsuarioBL.EsAccesible(ePrograma.MAEPRO, eTipoAcceso.Consulta) = True, 1, 0)
        rgProductos.Properties.Items(1).Enabled = IIf(UsuarioBL.EsAccesible(ePrograma.MAEPRO, eTipoAcceso.Consulta) = True, 1, 0)
        rgProductos.Properties.Items(2).Enabled = IIf(UsuarioBL.EsAccesible(ePrograma.MAETEL, eTipoAcceso.Consulta) = True, 1, 0)
        rgProductos.Properties.Items(3).Enabled = IIf(UsuarioBL.EsAccesible(ePrograma.MAEAVI, eTipoAcceso.Consulta) = True, 1, 0)
        rgProductos.Properties.Items(4).Enabled = IIf(UsuarioBL.EsAccesible(ePrograma.MAEOTR, eTipoAcceso.Consulta) = True, 1, 0)
    End Sub


End Class
