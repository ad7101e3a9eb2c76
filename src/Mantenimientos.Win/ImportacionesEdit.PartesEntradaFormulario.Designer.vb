Partial Class ImportacionesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'GridColumn38
        '
        Me.GridColumn38.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "idkardex", "Total de registros: {0: #,#0}")})
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 2
        Me.GridColumn38.Width = 139
        '
        'GridColumn39
        '
        Me.GridColumn39.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn39.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn39.Caption = "Mon."
        Me.GridColumn39.FieldName = "mon"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 5
        Me.GridColumn39.Width = 39
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Estado"
        Me.GridColumn40.FieldName = "estado"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 6
        Me.GridColumn40.Width = 50
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "idauditoria"
        Me.GridColumn41.FieldName = "idauditoria"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.Width = 73
        '
        'colCantidad
        '
        Me.colCantidad.AppearanceCell.Options.UseTextOptions = True
        Me.colCantidad.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCantidad.Caption = "Cant."
        Me.colCantidad.DisplayFormat.FormatString = "n4"
        Me.colCantidad.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.FieldName = "cantidad"
        Me.colCantidad.GroupFormat.FormatString = "n4"
        Me.colCantidad.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cantidad", "{0: #,#.0000}")})
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 3
        Me.colCantidad.Width = 41
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "numero_serie"
        Me.GridColumn42.FieldName = "numero_serie"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.Width = 91
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "numero_documento"
        Me.GridColumn43.FieldName = "numero_documento"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.Width = 127
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "Mov. Almacén"
        Me.GridColumn45.FieldName = "movimiento_almacen"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 4
        Me.GridColumn45.Width = 91
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "Tipo Doc. Referencia"
        Me.GridColumn46.FieldName = "documento_referencia"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 7
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Nro Doc. Referencia"
        Me.GridColumn47.FieldName = "numero_documento_factura"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 8
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "Observación"
        Me.GridColumn48.FieldName = "glosa"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 9
        '
        'btnRecalcular
        '
        Me.btnRecalcular.Image = My.Resources.Resources.process
        Me.btnRecalcular.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnRecalcular.Location = New System.Drawing.Point(1018, 25)
        Me.btnRecalcular.LookAndFeel.SkinName = "Blue"
        Me.btnRecalcular.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRecalcular.Name = "btnRecalcular"
        Me.btnRecalcular.Size = New System.Drawing.Size(56, 50)
        Me.btnRecalcular.TabIndex = 6
        Me.btnRecalcular.Text = "Recalcular"
        Me.btnRecalcular.Visible = False
        '
        'DT_Contabilidad1
        '
        Me.DT_Contabilidad1.DataSetName = "DT_Contabilidad"
        Me.DT_Contabilidad1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ImportacionesEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1103, 728)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ImportacionesEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMarqueeProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.gcResumenCosteo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcResumenCosteo.ResumeLayout(False)
        Me.gcResumenCosteo.PerformLayout()
        CType(Me.txtTotalRealME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalEstimadoME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFactorRealME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFactorEstimadoME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGastoRealME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGastoReal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalReal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalEstimado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFactorReal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFactorEstimado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGastoEstimadoME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGastoEstimado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiferenciaME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRecepcionME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalPedidoME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalRecepcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalPedido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.txtTipoCambioDolares.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoCambio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoCambioSistema.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonedaOC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNroFactura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFactura.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaFactura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNroOrden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.rgMoneda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.rgCosteoImportacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.gcOrden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvOrden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkComplementaria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcOrdenComplementaria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvOrdenComplementaria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtImporteFobDua.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTCDua.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroContenedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroHBL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaCancelacion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaCancelacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaNumeracion.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaNumeracion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroDua.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.deVemcimeintoAlmacenaje.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deVemcimeintoAlmacenaje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaPuerto.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaPuerto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroImportacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmbarque.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFechaEmbarque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGlosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.gcProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvProductos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.txtTotalME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalMN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcGastos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGastos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboConceptos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMoneda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOK2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipoProrrateo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.gcResultado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvResultado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.gcParteEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvParteEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DT_Contabilidad1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
