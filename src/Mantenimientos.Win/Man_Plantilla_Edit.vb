' Backs an edit form for one template record, built around the DevExpress report designer ribbon
' and its docking panels. Loading the form runs Inicio. Both save commands, CommandBarItem180 and
' btnGrabar, run the same Grabar routine, and the exit command closes the form. ValidaUsuario
' decides whether CommandBarItem180 is shown. It uses Id_Registro to tell an existing record from
' a new one, then asks UsuarioBL whether the current user may modify or create records for the
' template program. Id_Registro, Plantilla and Padre are public properties a caller can set before
' the form is shown.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities

Partial Public Class Man_Plantilla_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shows the error popup that ValidaUsuario raises when its access check throws.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    ''' <summary>
    ''' Designer ribbon command that saves through Grabar. It is the only item whose visibility
    ''' ValidaUsuario changes.
    ''' </summary>
    Friend WithEvents CommandBarItem180 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents XrDesignRibbonPageGroup1 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents XrDesignRibbonPageGroup2 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents XrDesignRibbonPageGroup3 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents XrDesignRibbonPageGroup4 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents XrDesignRibbonPageGroup5 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents XrDesignRibbonPageGroup6 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents XrDesignRibbonPageGroup7 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents XrDesignRibbonPageGroup8 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPage1 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
    Friend WithEvents PrintPreviewRibbonPageGroup1 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup2 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup3 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup4 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup5 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup6 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup7 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents XrHtmlRibbonPage1 As DevExpress.XtraReports.UserDesigner.XRHtmlRibbonPage
    Friend WithEvents XrDesignRibbonPageGroup9 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtPlantilla As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemFontEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemFontEdit
    Friend WithEvents chEstado As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chPredeterminado As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents XrDesignDockManager1 As DevExpress.XtraReports.UserDesigner.XRDesignDockManager
    Friend WithEvents ToolBoxDockPanel1 As DevExpress.XtraReports.UserDesigner.ToolBoxDockPanel
    Friend WithEvents ToolBoxDockPanel1_Container As DevExpress.XtraReports.UserDesigner.DesignControlContainer
    Friend WithEvents ReportExplorerDockPanel1 As DevExpress.XtraReports.UserDesigner.ReportExplorerDockPanel
    Friend WithEvents ReportExplorerDockPanel1_Container As DevExpress.XtraReports.UserDesigner.DesignControlContainer
    Friend WithEvents FieldListDockPanel1 As DevExpress.XtraReports.UserDesigner.FieldListDockPanel
    Friend WithEvents FieldListDockPanel1_Container As DevExpress.XtraReports.UserDesigner.DesignControlContainer
    Friend WithEvents PropertyGridDockPanel1 As DevExpress.XtraReports.UserDesigner.PropertyGridDockPanel
    Friend WithEvents PropertyGridDockPanel1_Container As DevExpress.XtraReports.UserDesigner.DesignControlContainer
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents btnGrabar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    ''' <summary>
    ''' ValidaUsuario treats a value above zero as an existing record and zero or less as a new one.
    ''' </summary>
    Public Property Id_Registro As Integer

    Public Property Plantilla As General.ePlantilla

    Public Property Padre As Man_Plantilla

    ''' <summary>
    ''' Exit goes through Salir, so any extra work before closing belongs there.
    ''' </summary>
    Private Sub cmdSalir_Click(sender As Object, e As EventArgs) Handles cmdSalir.Click
        Salir()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to CommandBarItem180, not btnGrabar. Both save
    ''' handlers call Grabar, so a change to saving belongs in Grabar rather than in either handler.
    ''' </summary>
    Private Sub btnGrabar_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles CommandBarItem180.ItemClick
        Grabar()
    End Sub

    ''' <summary>
    ''' Setup is delegated to Inicio when the form first loads.
    ''' </summary>
    Private Sub Man_Plantilla_Edit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick

        Grabar()

    End Sub
    ''' <summary>
    ''' Shows or hides the designer save command according to the user's rights for the template
    ''' program. The right it checks depends on whether a record is being edited or created.
    ''' </summary>
    Sub ValidaUsuario()

        Try

            ' Reads the backing field of Id_Registro. For example, 15 checks the Modificacion
            ' right, while 0 checks the Creacion right.
            If _Id_Registro > 0 Then
                ' IIf returns 0 when access is granted and 1 otherwise. As DevExpress
                ' BarItemVisibility values, 0 is Always and 1 is Never, so a user without the
                ' right does not see the command.
                Me.CommandBarItem180.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_PLANTILLA, Definiciones.eTipoAcceso.Modificacion), 0, 1)
            Else
                Me.CommandBarItem180.Visibility = IIf(UsuarioBL.EsAccesible(General.ePrograma.Man_PLANTILLA, Definiciones.eTipoAcceso.Creacion), 0, 1)
            End If


        Catch ex As Exception
            ' Any exception from the access check is reported here with its message, and the
            ' command keeps whatever visibility it already had.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Salir()

        ' Closing runs the form's normal closing events, so handlers attached to them still fire.
        Me.Close()

    End Sub


End Class
