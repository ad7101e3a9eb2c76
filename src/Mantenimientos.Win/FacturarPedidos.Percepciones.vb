' Loads the percepción rate and base for the emission date's month and year into txtPorcPercepcion
' and base_percepcion, and reapplies them when a customer is chosen. Selecting a customer also
' fetches its channel into BECanalCliente.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports TelviZo.BusinessEntities

Partial Public Class FacturarPedidos
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub busCliente_Actualizado1(Valor As String) Handles busCliente.Actualizado
        ' Val yields 0 for an empty or non-numeric code, so no lookup runs until a positive code
        ' exists.
        If Val(busCliente.Codigo) > 0 Then
            BECanalCliente = TelviZo.BusinessLogic.Persona_BL.traerCanalCliente(CInt(busCliente.Codigo))
            ' Reuses the table Percepciones last loaded, without querying again; if it was never
            ' loaded, the current values stay.
            If Not IsNothing(TBPercepciones) AndAlso TBPercepciones.Rows.Count > 0 Then
                txtPorcPercepcion.EditValue = TBPercepciones.Rows(0).Item("porc_percepcion_normal")
                base_percepcion = CDec(TBPercepciones.Rows(0).Item("base_percepcion"))
            End If
        End If
    End Sub

    Sub Percepciones()
        If flag_agente_percepcion = True Then
            lblPorcPercepcion.Visible = True
            txtPorcPercepcion.Visible = True
            lblImportePercepcion.Visible = True
            txtImportePercepcion.Visible = True
            ' An emission date of 15 March asks for month 3 of that year; deFechaEmision must hold
            ' a value CDate accepts.
            TBPercepciones = TelviZo.BusinessLogic.Parametro_BL.traerPercepciones(Month(CDate(deFechaEmision.EditValue)), Year(CDate(deFechaEmision.EditValue)))

            If Not IsNothing(TBPercepciones) AndAlso TBPercepciones.Rows.Count > 0 Then
                txtPorcPercepcion.EditValue = TBPercepciones.Rows(0).Item("porc_percepcion_normal")
                base_percepcion = CDec(TBPercepciones.Rows(0).Item("base_percepcion"))
            Else
                txtPorcPercepcion.EditValue = 0
                base_percepcion = 0
            End If
        Else
            txtPorcPercepcion.EditValue = 0
            base_percepcion = 0
        End If
    End Sub

    Private Sub rgDocumentoAlmacen_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgDocumentoAlmacen.SelectedIndexChanged
        documentoAlmacen()
    End Sub

End Class
