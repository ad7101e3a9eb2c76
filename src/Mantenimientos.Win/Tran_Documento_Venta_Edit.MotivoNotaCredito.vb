' Fills the document entity's note fields before saving: electronic credit or debit notes get a
' reason and note type from a dialog, while other documents may take the motive combo text. A
' helper returns a sorted copy of a table.
Imports DevExpress.XtraEditors
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
Imports DevExpress.Utils
Imports System.Drawing.Printing
Imports Utilitarios
Imports System.Drawing

Partial Public Class Tran_Documento_Venta_Edit
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Propiedades Privados"

#End Region


    Private Function LLenarMotivoNotaCredito() As Boolean
        Dim strMotivoAnulacion As String
        Dim f As Motivo_Anulacion

        If busDocumento.Tabla.Rows(0).Item("flag_fact_electronica") = "S" Then
            If CType(busDocumento.Tabla(0).Item("flag_notacredito") = "S" _
                  Or busDocumento.Tabla(0).Item("flag_notadebito") = "S", Boolean) Then

                f = New Motivo_Anulacion()

                f.Titulo = "Ingrese motivo"

                If busDocumento.Tabla(0).Item("flag_notacredito") = "S" Then
                    f.TipoDocumento = "NC"
                End If

                ' Checked after the credit flag, so if both flags are S the type is ND.
                If busDocumento.Tabla(0).Item("flag_notadebito") = "S" Then
                    f.TipoDocumento = "ND"
                End If

                f.ShowDialog()

                ' A Tag of 1 means the dialog was confirmed; anything else makes the function
                ' return False.
                If f.Tag = 1 Then
                    strMotivoAnulacion = f.MotivoAnulacion
                    BE.Glosa_SUNAT = strMotivoAnulacion
                    BE.CodigoTipoNota = f.CodigoTipoNota
                    f.Dispose()
                Else
                    f.Dispose()
                    Return False
                End If
            End If
            ' Set for every electronic document, whether it is a note or not.
            BE.isFacturaElectronica = "1"
        Else
            BE.isFacturaElectronica = "0"
            ' The combo text is used only when no observation was typed.
            If txtObs.EditValue = Nothing Then : BE.Glosa = cboMotivo.Text : End If
        End If
        Return True
    End Function

    Private Function SortedDataTable(ByVal dt As DataTable, ByVal criterio As String) As DataTable
        Dim dv As DataView

        dv = New DataView(dt)

        dv.Sort = criterio

        ' ToTable copies the rows in view order, so dt itself stays unsorted.
        Return dv.ToTable()
    End Function

End Class
