' Copies the editors back into the four entities that inicio loaded, stamps each with Idpersona,
' and passes all four in one call to Clientes_BL.Grabar. A true result sets Tag to "1" for the
' caller and shows a confirmation. Any exception becomes an alert, and the form stays open. A
' province change also narrows the district lookup.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Saving of the complementary data the screen shows (representative, distribution, credit, zoning),
' and the district list that follows the chosen province.
Partial Public Class ClientesDatosComplementarios

    Private Sub btnGrabar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrabar.ItemClick
        Try
            BEReferencia.Idpersona = Idpersona
            BEReferencia.Nombres = txtRepresentanteNombres.EditValue
            BEReferencia.ApellidoPaterno = txtRepresentanteApellidoPaterno.EditValue
            BEReferencia.ApellidoMaterno = txtRepresentanteApellidoMaterno.EditValue
            BEReferencia.FechaNacimiento = deRepresentanteFechaNacimiento.EditValue
            BEReferencia.Observaciones = txtRepresentanteObservaciones.EditValue

            BEDistribucion.Idpersona = Idpersona
            ' Val reads only leading digits, so an empty or non-numeric code is stored as 0.
            BEDistribucion.Idcluster = Val(cboCluster.Codigo)
            BEDistribucion.IdCanal = Val(cboCanal.Codigo)
            BEDistribucion.IdTipoCliente = Val(cboTipoCliente.Codigo)
            BEDistribucion.IdTipoNegocio = Val(cboTipoNegocio.Codigo)
            BEDistribucion.Iddepartamento = Val(cboDepartamento.Codigo)
            ' Leading zeros are lost here: Val("0801") gives 801, which inicio pads back with
            ' Format "0000".
            BEDistribucion.Idpronvincia = Val(cboUbigeo1.Codigo)
            BEDistribucion.Iddistrito = Val(cboUbigeo2.Codigo)
            BEDistribucion.Departamento = txtDepartamento.EditValue
            BEDistribucion.Localidad = txtLocalidad.EditValue
            ' inicio shows Latitud in txtLatitud and Longitud in txtLongitud; saved the same way back.
            BEDistribucion.Latitud = txtLatitud.EditValue
            BEDistribucion.Longitud = txtLongitud.EditValue
            Dim dias As New List(Of String)
            ' Days are read Monday to Sunday. Each checked box adds its ValueChecked, so Monday
            ' and Friday with values "1" and "5" give "1,5", the form inicio splits. With no day
            ' checked, the list is empty.
            For Each chk In New DevExpress.XtraEditors.CheckEdit() {chkLunes, chkMartes, chkMiercoles, chkJueves, chkViernes, chkSabado, chkDomingo}
                If chk.Checked Then dias.Add(CStr(chk.Properties.ValueChecked))
            Next
            BEDistribucion.DiasVisita = String.Join(",", dias)

            BECredito.Idpersona = Idpersona
            BECredito.Idgarantia = Val(cboGarantia.Codigo)
            ' CStr of an empty editor gives an empty string, and Val of that is 0.
            BECredito.LineaCredito = Val(CStr(txtLineaCredito.EditValue))
            BECredito.VencimientioGarantia = deVencimientoGarantia.EditValue
            BECredito.Entidad = txtEntidad.EditValue
            BECredito.Kardex = txtKardex.EditValue
            BECredito.DocumentoReferencia = txtDocumentoReferencia.EditValue
            BECredito.Observaciones = txtObservaciones.EditValue
            BECredito.FlagAprobado = chkAprobado.EditValue

            BEZonificacion.Idpersona = Idpersona
            BEZonificacion.Idzona = Val(cboZona.Codigo)
            BEZonificacion.Idruta = Val(cboRuta.Codigo)
            BEZonificacion.Idmodulo = Val(cboModulo.Codigo)
            BEZonificacion.Numero_recorrido = Val(CStr(txtNroRecorrido.EditValue))

            ' A false result shows nothing and leaves Tag unchanged.
            If Clientes_BL.Grabar(BEReferencia, BEDistribucion, BECredito, BEZonificacion) Then
                Tag = "1"
                AlertControl1.Show(Me, "Grabar", "Datos complementarios grabados", "OK", My.Resources.ok)
            End If
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Private Sub cboUbigeo1_Actualizado(Valor As String) Handles cboUbigeo1.Actualizado
        ' The district is cleared first so one chosen under the previous province cannot remain.
        cboUbigeo2.Limpiar()
        ' With no table or no rows for the province, the district filter keeps its previous value.
        If cboUbigeo1.Tabla IsNot Nothing AndAlso cboUbigeo1.Tabla.Rows.Count > 0 Then
            Dim ProvinciaUbigeo As String = cboUbigeo1.Tabla.Rows(0)("codigo_ubigeo_real")
            ' The first four characters of the province's ubigeo code select its districts; for
            ' "0801…" only districts whose codes start with "0801" remain.
            cboUbigeo2.Filtro = "codigo_pais=167 and tipo_ubigeo=3 and left(codigo_ubigeo_real,4)='" + ProvinciaUbigeo.Substring(0, 4) + "'"
        End If
    End Sub
End Class
