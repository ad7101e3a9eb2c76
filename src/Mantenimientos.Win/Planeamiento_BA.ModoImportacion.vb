' Switches this planning form between an Excel-import layout and a search layout, based on the
' shared flag esImportacionDesdeExcel. In import mode, the header combos are filled from the first
' row of TBDetalle and locked. The detail grid then shows the imported rows, and the filters are
' hidden in favour of exchange-rate and import-factor inputs. Otherwise, the filters, left panel
' and main grid are restored.
Imports SPM
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraCharts
Imports System.Data.SqlClient
Imports Reportes.Win.rptCentralRecepcion
Imports Reportes.Win
Imports Utilitarios

Partial Public Class Planeamiento_BA
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub origenBA()

        ' Only the exact value "S" selects import mode; any other value, including empty, gives
        ' the search layout.
        If esImportacionDesdeExcel = "S" Then


            ' TBDetalle must hold at least one row here, since the header values come from
            ' Rows(0).
            cboTemporada.Descripcion = TBDetalle.Rows(0).Item("temporada").ToString
            ' An empty id, which includes a DBNull cell, becomes 0; otherwise the raw cell value
            ' is kept.
            cboTemporada.Codigo = IIf(TBDetalle.Rows(0).Item("idtemporada").ToString = "", 0, TBDetalle.Rows(0).Item("idtemporada"))


            cboMarca.Text = TBDetalle.Rows(0).Item("marca").ToString
            cboMarca.EditValue = IIf(TBDetalle.Rows(0).Item("codigo_marca").ToString = "", 0, TBDetalle.Rows(0).Item("codigo_marca"))

            cboCategoria.Text = TBDetalle.Rows(0).Item("categoria").ToString
            cboCategoria.EditValue = IIf(TBDetalle.Rows(0).Item("idcategoria").ToString = "", 0, TBDetalle.Rows(0).Item("idcategoria"))

            cboLinea.Text = TBDetalle.Rows(0).Item("linea").ToString
            cboLinea.EditValue = IIf(TBDetalle.Rows(0).Item("idlinea").ToString = "", 0, TBDetalle.Rows(0).Item("idlinea"))

            cboTemporada.Enabled = False
            cboMarca.Enabled = False
            cboCategoria.Enabled = False
            cboLinea.Enabled = False

            Dim dv As DataView = TBDetalle.DefaultView
            ' Sorting the table's DefaultView changes the row order without copying the table.
            dv.Sort = "codigo_padre ASC"
            gcDetalle.DataSource = dv
            gvDetalle.BestFitColumns()

            gcDetalle.Visible = True
            gcPrincipal.Visible = False

            SplitContainerControl1.Panel1.Visible = False
            ' Hiding Panel1 and setting the position to 0 lets the detail grid fill the width.
            SplitContainerControl1.SplitterPosition = 0

            LabelControl4.Text = "Tipo de Cambio :"
            txtTipoCambio.Visible = True

            LabelControl3.Text = "Factor de Importación :"
            txtFactorImportacion.Visible = True

            LabelControl2.Visible = False
            LabelControl8.Visible = False
            LabelControl6.Visible = False
            LabelControl5.Visible = False
            lblProgreso.Visible = False
            btnBuscar.Visible = False
            cboCategoria.Visible = False
            cboLinea.Visible = False
            cboTemporada.Visible = False
            cboMarca.Visible = False
            deFechaInicio.Visible = False
            deFechaFin.Visible = False

        Else

            ' The same two labels serve both layouts, so their texts are reset on every switch.
            LabelControl4.Text = "Temprorada :"
            txtTipoCambio.Visible = False

            LabelControl3.Text = "Marca :"
            txtFactorImportacion.Visible = False

            LabelControl2.Visible = True
            LabelControl8.Visible = True
            LabelControl6.Visible = True
            LabelControl5.Visible = True
            lblProgreso.Visible = True
            btnBuscar.Visible = True
            cboCategoria.Visible = True
            cboLinea.Visible = True
            cboTemporada.Visible = True
            cboMarca.Visible = True

            SplitContainerControl1.Panel1.Visible = True
            ' Restores the left panel to a width of 240.
            SplitContainerControl1.SplitterPosition = 240

            cboTemporada.Enabled = True
            cboMarca.Enabled = True
            cboCategoria.Enabled = True
            cboLinea.Enabled = True

            gcDetalle.Visible = False
            gcPrincipal.Visible = True

            deFechaInicio.Visible = True
            deFechaFin.Visible = True

        End If

    End Sub

End Class
