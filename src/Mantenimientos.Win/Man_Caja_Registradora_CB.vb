' Lets the user pick the cash register (a POS bank account) this workstation will use, and stores
' that register's settings in AppSettings. On load, CargarDatos fetches the accounts flagged for
' POS, numbers them, binds them to cbCaja and preselects the row tied to this computer's name.
' Aceptar then finds the row whose index matches the chosen value and copies its bank, series,
' printer and touch-panel fields into AppSettings. The class-level tabla links the two steps.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

Public Class Man_Caja_Registradora_CB
    ''' <summary>
    ''' Rows from Lista_CB with an added 1-based "indice" column; Aceptar looks up the chosen row
    ''' here.
    ''' </summary>
    Dim tabla As DataTable
    ''' <summary>
    ''' Reused as a running counter, then as the index of the matched row.
    ''' </summary>
    Dim contador As Integer

    Private Sub Caja_PuntoVenta_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    Private Sub btnGrabar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAceptar.ItemClick
        Aceptar()
    End Sub

    Sub CargarDatos()
        Try
            tabla = Cuenta_Banco_POS_BL.Lista_CB(False, "a.flag_pos='S'")
            Dim rowCP As DataRow

            contador = 0
            ' Numbers rows 1, 2, 3… in their returned order.
            For Each rowCP In tabla.Rows
                contador += 1
                rowCP.Item("indice") = contador
            Next

            cbCaja.Properties.DataSource = tabla

            Dim rowCC As DataRow
            contador = 0

            ' With three rows where the second row's nombre_pc_caja equals this machine's name,
            ' indice 2 gives ItemIndex 1.
            For Each rowCC In tabla.Rows
                If rowCC.Item("nombre_pc_caja") = My.Computer.Name Then
                    contador = rowCC.Item("indice")
                    cbCaja.ItemIndex = contador - 1
                    cbCaja.Focus()
                    Exit Sub
                End If
            Next

            ' Reached only with no match; contador is still 0, so the first row is selected.
            cbCaja.ItemIndex = contador
            cbCaja.Focus()
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try

    End Sub

    Sub Aceptar()
        If cbCaja.EditValue = Nothing Then
            AlertControl1.Show(Me, "Error", "Elija una Caja", "error", My.Resources.problema)
            Exit Sub
        End If
        Dim rowCC As DataRow
        For Each rowCC In tabla.Rows
            ' Only the first matching row is copied, because of Exit For.
            If rowCC.Item("indice") = cbCaja.EditValue Then
                System.Configuration.ConfigurationManager.AppSettings.Set("codigo_banco", rowCC.Item("codigo_banco"))
                System.Configuration.ConfigurationManager.AppSettings.Set("cuenta_banco", rowCC.Item("cuenta_banco"))
                System.Configuration.ConfigurationManager.AppSettings.Set("serie_documento", rowCC.Item("serie_documento"))
                System.Configuration.ConfigurationManager.AppSettings.Set("serie_impresora_pos", IIf(IsDBNull(rowCC.Item("serie_impresora")), "", rowCC.Item("serie_impresora")))
                System.Configuration.ConfigurationManager.AppSettings.Set("observacion_documentos", rowCC.Item("observacion_documentos"))
                ' A null or empty port leaves the existing puerto_impresion_pos unchanged.
                If IIf(IsDBNull(rowCC.Item("puerto_impresion")), "", rowCC.Item("puerto_impresion")) <> "" Then
                    If System.Configuration.ConfigurationManager.AppSettings.Item("puerto_impresion_pos") <> IIf(IsDBNull(rowCC.Item("puerto_impresion")), "", rowCC.Item("puerto_impresion")) Then
                        System.Configuration.ConfigurationManager.AppSettings.Set("puerto_impresion_pos", IIf(IsDBNull(rowCC.Item("puerto_impresion")), "", rowCC.Item("puerto_impresion")))
                    End If
                End If

                ' Only "S" enables touch mode; null or any other value sets False.
                If IIf(IsDBNull(rowCC.Item("flag_touch_panel")), "", rowCC.Item("flag_touch_panel")) = "S" Then
                    System.Configuration.ConfigurationManager.AppSettings.Set("flag_touch_panel", True)
                Else
                    System.Configuration.ConfigurationManager.AppSettings.Set("flag_touch_panel", False)
                End If
                Exit For
            End If
        Next
        ' Tag "1" marks a close through Aceptar rather than any other close.
        Me.Tag = "1"
        Me.Close()
    End Sub
End Class
