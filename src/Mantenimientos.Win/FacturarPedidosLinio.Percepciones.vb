' Loads and applies the perception percentage and base for the invoice form, both drawn from the
' first row of a parameters table chosen by the emission date's month and year. The table is
' stored in TBPercepciones, so Percepciones must run before a client change can reapply its
' values.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Partial Public Class FacturarPedidosLinio
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Percepciones()
        ' With the flag off, the perception controls keep their current visibility and both values
        ' reset to zero.
        If flag_agente_percepcion Then
            lblPorcPercepcion.Visible = True
            txtPorcPercepcion.Visible = True

            lblImportePercepcion.Visible = True
            txtImportePercepcion.Visible = True

            TBPercepciones = Parametro_BL.traerPercepciones(Month(deFechaEmision.EditValue), Year(deFechaEmision.EditValue))
            ' Only the first row is read; a missing or empty table yields zero percent and zero
            ' base.
            If Not IsNothing(TBPercepciones) AndAlso TBPercepciones.Rows.Count > 0 Then

                txtPorcPercepcion.EditValue = TBPercepciones.Rows(0)("porc_percepcion_normal")
                base_percepcion = TBPercepciones.Rows(0)("base_percepcion")

            Else
                txtPorcPercepcion.EditValue = 0
                base_percepcion = 0

            End If

        Else
            txtPorcPercepcion.EditValue = 0
            base_percepcion = 0
        End If

    End Sub

#Region "Documento Almacen"
    Private Sub rgDocumentoAlmacen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgDocumentoAlmacen.SelectedIndexChanged
        documentoAlmacen()
    End Sub
#End Region

    Private Sub busCliente_Actualizado1(ByVal Valor As String) Handles busCliente.Actualizado
        ' Val gives 0 for an empty or non-numeric code, so only a positive numeric code enters.
        If Val(busCliente.Codigo) > 0 Then
            'Cargando datos de cliente   

            'traer datos cliente 

            BECanalCliente = Persona_BL.traerCanalCliente(busCliente.Codigo)


            ' If no table was loaded, the current percent and base are left unchanged.
            If Not IsNothing(TBPercepciones) AndAlso TBPercepciones.Rows.Count > 0 Then
                txtPorcPercepcion.EditValue = TBPercepciones.Rows(0)("porc_percepcion_normal")
                base_percepcion = TBPercepciones.Rows(0)("base_percepcion")
            End If

        End If
    End Sub
End Class
