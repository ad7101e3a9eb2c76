' Toolbar actions for the cash-closing screen. They export the grid to a temporary spreadsheet and
' open it, or edit an exchange and then refresh through Buscar. They can also start ticket
' printing on a background worker, or send the drawer code to the POS printer. Buscar_Fin runs
' after a search ends. It re-enables the controls, then either shows the stored error or fills the
' grid and labels from totals computed elsewhere.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic
' Methods the toolbar of this screen calls.
Partial Public Class CierreCaja

    Sub Exportar()
        ' The suffix makes a new name next to the temp file, and Process.Start opens the export
        ' with the program associated with .xls.
        Dim fichero As String = My.Computer.FileSystem.GetTempFileName & "_Cierre_Caja.xls"
        GridView2.ExportToXls(fichero)
        AlertControl1.Show(Me, "Exportar a Excel", "Archivo Excel creado en el directorio temporal de windows, elija guardar como para tenerlo en una ubicacion especifica", "OK", My.Resources.ok)
        Process.Start(fichero)
    End Sub

    Sub CambioMoneda()
        Dim frm As New CambioDineroEdit
        frm.Id_Registro = 0
        frm.ShowDialog()
        Buscar()
    End Sub

    Sub Imprimir_Ticket()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        ' The search and print buttons are disabled while the worker runs, so a second click
        ' cannot start it again.
        btnBuscar.Enabled = False
        btnImprimir.Enabled = False
        BackgroundWorker2.RunWorkerAsync()
    End Sub

    Sub AbrirGaveta()
        ' ESC p 0 25 250: the drawer kick of the ticket printer, sent like a ticket.
        Dim nombre_archivo As String = System.Configuration.ConfigurationManager.AppSettings("ruta_impresion_pos") + "gaveta.txt"
        System.IO.File.WriteAllText(nombre_archivo, Chr(27) & "p" & Chr(0) & Chr(25) & Chr(250))
        ' Shell with Hide returns without waiting for the print command to finish.
        Shell("print /d:" + System.Configuration.ConfigurationManager.AppSettings("puerto_impresion_pos") + " """ + nombre_archivo + """", AppWinStyle.Hide)
    End Sub

    Sub Buscar_Fin()
        BarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        btnBuscar.Enabled = True
        btnImprimir.Enabled = True
        btnCerrarDeposito.Enabled = True
        ' On error the buttons come back, but the grid and labels keep their earlier values.
        If Msje_Error <> "" Then
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
            Return
        End If
        GridControl1.DataSource = TBMov
        lbEfectivo_S.Text = Format(T_Efec_S, "n2")
        lbEfectivo_D.Text = Format(T_Efec_D, "n2")
        lbNoEfectivo_S.Text = Format(T_NoEfec_S, "n2")
        lbNoEfectivo_D.Text = Format(T_NoEfec_D, "n2")
        lbTotal_S.Text = Format(T_Efec_S + T_NoEfec_S, "n2")
        txtEfectivo_S.Text = Format(T_Efectivo_S, "n2")
        txtEfectivo_D.Text = Format(T_Efectivo_D, "n2")
        txtFondoCaja.Text = Format(T_Fondo_Caja_S, "n2")
        txtVentasTarjetas.Text = Format(T_Tarjetas_S, "n2")
        txtVentasOtros.Text = Format(T_Otros_S, "n2")
        ' Cash on hand adds cash sales, the opening fund and cash income. For example, 500 + 100 +
        ' 50 gives 650.00.
        txtTotalEfectivo1.Text = Format(T_Efectivo_S + T_Fondo_Caja_S + T_Ingreso_Efectivo_S, "n2")
        txtTotalEfectivo2.Text = Format(T_Efec_S, "n2")
        txtTotalNoEfectivo1.Text = Format(T_NoEfec_S, "n2")
        ' For example, 800 - 120 - 30 gives 650.00.
        txtSaldoCajaChica.Text = Format(T_Efec_S - T_Salida_Efectivo_S - T_Devolucion_Efectivo_S, "n2")
        txtTotalFinal.Text = Format(T_Efec_S + T_NoEfec_S, "n2")
    End Sub

End Class
