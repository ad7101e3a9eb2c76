' Fills in percentage labels on a DevExpress report just before each group footer prints, because
' these values are ratios of two summaries and are not plain summaries themselves. Each handler
' reads the running summary results of an FG label and a total label, once for dollars and once
' for soles, and writes their ratio as text. The work is repeated at three levels (proveedor,
' proyecto and general footers), each with its own set of labels.
Imports DevExpress.XtraReports.UI

Partial Public Class Rpt_Documentos_Fondo_Garantia
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' These designer labels come in sets per level: an FG summary, a total summary and a
    ''' percentage label that only the handlers below fill in for each currency.
    ''' </summary>
    Friend WithEvents txtFGDolaresProveedor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTotalSolesProveedor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFGSolesProveedor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTotalDolaresProveedor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPorcFGDolaresProveedor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPorcFGSolesProveedor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFGDolaresProyecto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTotalSolesProyecto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFGSolesProyecto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTotalDolaresProyecto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPorcFGSolesGeneral As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFGDolaresGeneral As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTotalSolesGeneral As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFGSolesGeneral As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTotalDolaresGeneral As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPorcFGDolaresGeneral As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPorcFGSolesProyecto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPorcFGDolaresProyecto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DT_Cuentas_Por_Pagar1 As Reportes.Win.DT_Cuentas_Por_Pagar
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo3 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand

    ''' <summary>
    ''' Runs for each proveedor group, so GetResult returns the summaries for that group only and
    ''' the percentages reset with every new group.
    ''' </summary>
    Private Sub GroupFooter1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        ' A total of zero or below shows 0.00% instead of dividing, which avoids a divide-by-zero
        ' and a ratio against a negative total.
        If (txtTotalDolaresProveedor.Summary.GetResult() <= 0) Then
            txtPorcFGDolaresProveedor.Text = Format(0.0, "0.00%")
        Else
            ' The "0.00%" format multiplies by 100, so an FG of 50 over a total of 1000 gives 0.05
            ' and prints "5.00%".
            txtPorcFGDolaresProveedor.Text = Format(txtFGDolaresProveedor.Summary.GetResult() / txtTotalDolaresProveedor.Summary.GetResult(), "0.00%")
        End If

        ' The soles ratio is checked on its own, so one currency can print 0.00% while the other
        ' shows a real percentage.
        If (txtTotalSolesProveedor.Summary.GetResult() <= 0) Then
            txtPorcFGSolesProveedor.Text = Format(0.0, "0.00%")
        Else
            txtPorcFGSolesProveedor.Text = Format(txtFGSolesProveedor.Summary.GetResult() / txtTotalSolesProveedor.Summary.GetResult(), "0.00%")
        End If
    End Sub

    ''' <summary>
    ''' Same calculation as the proveedor footer, but it uses the proyecto-level summary labels when
    ''' that group closes.
    ''' </summary>
    Private Sub GroupFooter2_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter2.BeforePrint
        If (txtTotalDolaresProyecto.Summary.GetResult() <= 0) Then
            txtPorcFGDolaresProyecto.Text = Format(0.0, "0.00%")
        Else
            txtPorcFGDolaresProyecto.Text = Format(txtFGDolaresProyecto.Summary.GetResult() / txtTotalDolaresProyecto.Summary.GetResult(), "0.00%")
        End If

        If (txtTotalSolesProyecto.Summary.GetResult() <= 0) Then
            txtPorcFGSolesProyecto.Text = Format(0.0, "0.00%")
        Else
            txtPorcFGSolesProyecto.Text = Format(txtFGSolesProyecto.Summary.GetResult() / txtTotalSolesProyecto.Summary.GetResult(), "0.00%")
        End If
    End Sub

    ''' <summary>
    ''' Same calculation again for the general footer, using the general summary labels.
    ''' </summary>
    Private Sub GroupFooter4_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter4.BeforePrint
        If (txtTotalDolaresGeneral.Summary.GetResult() <= 0) Then
            txtPorcFGDolaresGeneral.Text = Format(0.0, "0.00%")
        Else
            txtPorcFGDolaresGeneral.Text = Format(txtFGDolaresGeneral.Summary.GetResult() / txtTotalDolaresGeneral.Summary.GetResult(), "0.00%")
        End If

        If (txtTotalSolesGeneral.Summary.GetResult() <= 0) Then
            txtPorcFGSolesGeneral.Text = Format(0.0, "0.00%")
        Else
            txtPorcFGSolesGeneral.Text = Format(txtFGSolesGeneral.Summary.GetResult() / txtTotalSolesGeneral.Summary.GetResult(), "0.00%")
        End If
    End Sub
End Class
