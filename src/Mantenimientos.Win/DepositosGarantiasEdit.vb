' Sets up the edit form for a guarantee deposit: inicio fills the cash-account and unit lookups,
' then loads either a blank detail table for a new deposit or an existing deposit's header and
' detail lines. For existing lines, each quantity is split into whole boxes and loose bottles
' using the unit's presentation factor. The contract text with id 1 is placed in the rich-text
' editor and the detail table is bound to the grid. Callers must set Iddeposito before calling
' inicio, because that value decides which path runs.
Imports TelviZo.BusinessLogic

Partial Public Class DepositosGarantiasEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents SetSesquialteralParagraphSpacingItem1 As DevExpress.XtraRichEdit.UI.SetSesquialteralParagraphSpacingItem
    Friend WithEvents SetDoubleParagraphSpacingItem1 As DevExpress.XtraRichEdit.UI.SetDoubleParagraphSpacingItem
    Friend WithEvents ShowLineSpacingFormItem1 As DevExpress.XtraRichEdit.UI.ShowLineSpacingFormItem
    Friend WithEvents AddSpacingBeforeParagraphItem1 As DevExpress.XtraRichEdit.UI.AddSpacingBeforeParagraphItem
    Friend WithEvents RemoveSpacingBeforeParagraphItem1 As DevExpress.XtraRichEdit.UI.RemoveSpacingBeforeParagraphItem
    Friend WithEvents AddSpacingAfterParagraphItem1 As DevExpress.XtraRichEdit.UI.AddSpacingAfterParagraphItem
    Friend WithEvents RemoveSpacingAfterParagraphItem1 As DevExpress.XtraRichEdit.UI.RemoveSpacingAfterParagraphItem
    Friend WithEvents ToggleBulletedListItem1 As DevExpress.XtraRichEdit.UI.ToggleBulletedListItem
    Friend WithEvents ToggleNumberingListItem1 As DevExpress.XtraRichEdit.UI.ToggleNumberingListItem
    Friend WithEvents ToggleMultiLevelListItem1 As DevExpress.XtraRichEdit.UI.ToggleMultiLevelListItem
    Friend WithEvents DecreaseIndentItem1 As DevExpress.XtraRichEdit.UI.DecreaseIndentItem
    Friend WithEvents IncreaseIndentItem1 As DevExpress.XtraRichEdit.UI.IncreaseIndentItem
    Friend WithEvents ToggleShowWhitespaceItem1 As DevExpress.XtraRichEdit.UI.ToggleShowWhitespaceItem
    Friend WithEvents ShowParagraphFormItem1 As DevExpress.XtraRichEdit.UI.ShowParagraphFormItem
    Friend WithEvents ChangeStyleItem1 As DevExpress.XtraRichEdit.UI.ChangeStyleItem
    Friend WithEvents RepositoryItemRichEditStyleEdit1 As DevExpress.XtraRichEdit.Design.RepositoryItemRichEditStyleEdit
    Friend WithEvents FindItem1 As DevExpress.XtraRichEdit.UI.FindItem
    Friend WithEvents ReplaceItem1 As DevExpress.XtraRichEdit.UI.ReplaceItem
    Friend WithEvents RichEditBarController1 As DevExpress.XtraRichEdit.UI.RichEditBarController
    Friend WithEvents reContrato As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAgregar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbUM As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ColCajas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColBotellas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtDec As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ColCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbPartida As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnEliminar As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaEmision As DevExpress.XtraEditors.DateEdit
    Friend WithEvents rgTipo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents cbCaja As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtImporte As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNumeroOperacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboVendedor As UC_Buscador_Nuevo
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn

    Public Property Idmovimiento_caja As Integer
    ''' <summary>
    ''' Zero means a new deposit; any other value is the key loaded by inicio.
    ''' </summary>
    Public Property Iddeposito As Integer
    Public Property Idauditoria As Integer
    Public Sub inicio()
        Try

            ' Each cash-account row is numbered 1, 2, 3… in its "indice" column, so the table
            ' returned must already have that column or the write throws and the catch below shows
            ' the alert.
            TBCajas = Cuenta_Banco_BL.Lista_CB("")
            Dim numCaja As Integer = 0
            For Each fila As DataRow In TBCajas.Rows
                numCaja += 1
                fila.Item("indice") = numCaja
            Next

            cbCaja.Properties.DataSource = TBCajas

            TB_UM = Unidad_Medida_BL.ListaCB

            cbUM.DataSource = TB_UM

            ' The new-deposit path fills no header fields except the date and resets the audit id
            ' to 0.
            If Iddeposito = 0 Then
                Text = "Nuevo Depósito"


                deFechaInicio.EditValue = Now

                Idauditoria = 0
                ClipboardBar1.Visible = False
                FontBar1.Visible = False
                ParagraphBar1.Visible = False

                ' Loading the detail for id 0 gives the new deposit a detail table with the same
                ' columns the existing-deposit path gets.
                TBDet = DepositosGarantia_BL.traerDetalleDepositoPorID(0)

                ' Both paths add the computed "cajas" and "botellas" columns before binding, so
                ' the grid finds them whether the deposit is new or existing.
                TBDet.Columns.Add("cajas", GetType(Integer))
                TBDet.Columns.Add("botellas", GetType(Integer))

            Else
                BE = DepositosGarantia_BL.traerDeposito(Iddeposito)

                ' The id is zero-padded to six digits, so deposit 42 shows as "SDG N° 000042".
                Text = "SDG N° " & BE.Iddeposito.ToString("000000")
                cboClientes.Codigo = BE.Idpersona
                txtGlosa.EditValue = BE.Glosa
                deFechaInicio.EditValue = BE.Fecha
                cboGarantia.Codigo = BE.Idgarantia

                ' The stored audit id is kept for existing deposits, unlike the 0 set for new
                ' ones.
                Idauditoria = BE.Idauditoria
                txtImportePrestamo.EditValue = BE.Importe

                TBDet = DepositosGarantia_BL.traerDetalleDepositoPorID(Iddeposito)
                TBDet.Columns.Add("cajas", GetType(Integer))
                TBDet.Columns.Add("botellas", GetType(Integer))
                For Each fila As DataRow In TBDet.Rows
                    Dim cajas = 0D, bot = 0D

                    ' Rows whose unit code is "04" skip the presentation lookup and take their
                    ' whole quantity as boxes with zero bottles.
                    If fila.Item("codigo_unimed") <> "04" Then
                        TBPresentaciones = Unidad_Medida_BL.ListaDetalles(fila.Item("codigo_unimed"))
                        ' When a unit has no presentations, "cajas" and "botellas" are never
                        ' written and stay DBNull for that row.
                        If TBPresentaciones.Rows.Count > 0 Then
                            For Each fila2 As DataRow In TBPresentaciones.Rows
                                ' If every presentation is flagged "S", the loop finds no factor
                                ' and the row gets 0 boxes and 0 bottles.
                                If fila2.Item("flag_predeterminado") <> "S" Then
                                    ' Example: a quantity of 50 with a factor of 12 sets cajas to
                                    ' 4.1666, which Fix later cuts to 4 boxes, and 50 Mod 12 gives
                                    ' 2 loose bottles. Only the first presentation not flagged "S"
                                    ' as the default is used.
                                    cajas = fila.Item("cantidad") / fila2.Item("factor_alm_multiplica_por")
                                    bot = fila.Item("cantidad") Mod fila2.Item("factor_alm_multiplica_por")
                                    Exit For
                                End If
                            Next
                            ' Fix truncates toward zero, so the fractional box left by the
                            ' division is dropped and only counted through the Mod remainder.
                            fila.Item("cajas") = Fix(cajas)
                            fila.Item("botellas") = bot
                        End If
                    Else
                        fila.Item("cajas") = fila.Item("cantidad")
                        fila.Item("botellas") = 0
                    End If

                Next
                ' Accepting changes here marks the computed box and bottle values as unchanged, so
                ' later change tracking reports only edits made by the user.
                TBDet.AcceptChanges()
            End If
            ' The same contract, id 1, is loaded for every deposit, new or existing, regardless of
            ' the deposit's own data.
            BEContratos = BLContratos.traerContratoPorID(1)
            reContrato.Text = BEContratos.Documento
            ' The toolbars are hidden again here because the existing-deposit path does not hide
            ' them earlier.
            ClipboardBar1.Visible = False
            FontBar1.Visible = False
            ParagraphBar1.Visible = False

            ' Binding happens only after the extra columns are added and filled, so the grid lays
            ' out its columns from the complete table.
            GridControl1.DataSource = TBDet
            GridView1.BestFitColumns()
        Catch ex As Exception
            ' Any failure in the steps above stops the rest of the setup and shows the exception
            ' message in an alert instead of raising it to the caller.
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.Resources.problema)
        End Try
    End Sub

End Class
