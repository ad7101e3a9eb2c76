' Declares the controls and form-level state of a DevExpress form built on XtraForm: one
' GridControl whose view is a BandedGridView, banded columns grouped under GridBand headers, a
' check-box repository item, toolbar button items, and private Decimal, String, Integer, Boolean
' and DateTime fields. Because the class is Partial, every member declared here belongs to the
' single FacturarGuiasMasiva type and is reachable from any of its declarations.
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessLogic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FacturarGuiasMasiva
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Container that the designer hands to components it creates; the form's Dispose is expected
    ''' to dispose it, so it is only set when such components exist.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these objects with Handles clauses; assigning a new instance
    ''' moves those handlers to the new object, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents BandedGridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAcuentaSoles As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ColAbono_Ecuador_soles As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' A GridBand is a header that groups the banded columns placed under it; columns and bands
    ''' only show once they are added to a view's collections.
    ''' </summary>
    Friend WithEvents banDolares As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colBIInafecto_Ecuador As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBIAfecto_Ecuador As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ColIGVDolares As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIva_Ecuador_Dolares As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAcuentaDolares As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAbono_Ecuador_Dolares As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn27 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents SplitContainerControl3 As DevExpress.XtraEditors.SplitContainerControl
    ''' <summary>
    ''' The single grid control on the form; it displays data through the view declared next.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' Despite the prefix, this is a BandedGridView, not a GridControl; it is the view that lays
    ''' out bands and banded columns inside GridControl1.
    ''' </summary>
    Friend WithEvents gcLetra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn28 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn29 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn30 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn31 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn32 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn33 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn34 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn35 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn36 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colProyecto_C As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn37 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn38 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn39 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn40 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn41 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn42 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn43 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ch As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    ''' <summary>
    ''' Large bar buttons draw their caption under a bigger glyph, whereas the BarButtonItem below
    ''' is the standard size; both raise ItemClick when pressed.
    ''' </summary>
    Friend WithEvents btImprimirFT As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btImprimirLE As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents bbiImprimirFT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents blbCuotas As DevExpress.XtraBars.BarLargeButtonItem

    ''' <summary>
    ''' One As clause types all seven names, so each is a Decimal that starts at 0 until assigned; a
    ''' Dim at class level is Private to the form.
    ''' </summary>
    Dim total, subtotal, impuesto, total_descuento, descuento_global, total_inafecto, descuento_importe As Decimal

    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string, so code that reads it before
    ''' assignment must allow for Nothing.
    ''' </summary>
    Dim msg_error As String

    ''' <summary>
    ''' Both names share the Decimal type and start at 0.
    ''' </summary>
    Dim IGV, numero_actual As Decimal

    ''' <summary>
    ''' Typed as a type nested inside Persona_BE; it stays Nothing until an instance is assigned, so
    ''' members must not be read before then.
    ''' </summary>
    Dim BECanalCliente As TelviZo.BusinessEntities.Persona_BE.ClienteCanalVenta


    ''' <summary>
    ''' Decimal, starting at 0.
    ''' </summary>
    Dim base_percepcion As Decimal
    ''' <summary>
    ''' Integer field starting at 0.
    ''' </summary>
    Dim ID As Integer


    ''' <summary>
    ''' Boolean field starting at False.
    ''' </summary>
    Dim flag_agente_percepcion As Boolean
    ''' <summary>
    ''' Integer field starting at 0.
    ''' </summary>
    Dim idmovimiento As Integer

    ''' <summary>
    ''' Both Integers start at 0.
    ''' </summary>
    Dim _Id_Registro_FAC, _Id_Serie As Integer

    ''' <summary>
    ''' Both names are DateTime and start at DateTime.MinValue, not at the current date, until set.
    ''' </summary>
    Dim fechaIni, fechaFin As DateTime
End Class
