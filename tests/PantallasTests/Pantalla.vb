Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms
Imports Mantenimientos.Win

''' <summary>What the screen tests share: a screen's control by name, one SQL statement with @named values, an action whose confirmations
''' are answered, and the lines of a document's grid.</summary>
Module Pantalla

    ''' <summary>A control or bar item of the screen (its designer's fields are Friend).</summary>
    Function Ctl(pantalla As Form, nombre As String) As Object
        Return pantalla.GetType().GetProperty(nombre, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(pantalla)
    End Function

    ''' <summary>Runs the statement on the program's connection; values come in name/value pairs; the first column of the first row.</summary>
    Function Ejecutar(sql As String, ParamArray valores() As Object) As Object
        Using cn As New SqlConnection(General.Conexion()), cmd As New SqlCommand(sql, cn)
            For i = 0 To valores.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(valores(i)), valores(i + 1))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Runs the action answering Sí to every confirmation (Mensaje_Confirmacion) it opens; given a comment, it is typed and saved in
    ''' every comment dialog (Motivo_Referencia) it opens too.</summary>
    Sub Confirmando(accion As Action, Optional Comentario As String = Nothing)
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.OfType(Of Mensaje_Confirmacion).ToList()
                                       f.Aceptar(True)
                                   Next
                                   If Comentario Is Nothing Then Return
                                   For Each f In Application.OpenForms.OfType(Of Motivo_Referencia).ToList()
                                       Ctl(f, "txtReferencia").EditValue = Comentario
                                       f.Grabar()
                                   Next
                               End Sub
            t.Start()
            accion()
        End Using
    End Sub

    ''' <summary>The "Error" windows open now (the alerts a screen shows for an exception). An earlier test's alerts stay open until a message loop
    ''' runs their timer, so they close while a later screen opens: a test compares the windows, not their count.</summary>
    Function Errores() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text = "Error").ToList()
    End Function

    ''' <summary>Pumps the window's messages until the condition holds (the screens read on workers), at most a minute.</summary>
    Sub Esperar(hecho As Func(Of Boolean))
        Dim limite = Now.AddSeconds(60)
        Do Until hecho() OrElse Now > limite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Pumps the messages until the screen's worker has ended and its RunWorkerCompleted has run: a screen closed with its worker
    ''' still running reports the end (an Error alert when it failed) into whichever later test pumps messages.</summary>
    Sub Terminado(trabajo As System.ComponentModel.BackgroundWorker)
        Dim limite = Now.AddSeconds(60)
        Do While trabajo.IsBusy AndAlso Now < limite
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>The user's rights (General.TB_Acceso, which UsuarioBL.EsAccesible reads) as one right on one program; the test sets
    ''' TB_Acceso back to Nothing when it ends.</summary>
    Sub ConAcceso(programa As Integer, tipo As Integer)
        General.TB_Acceso = New DataTable
        General.TB_Acceso.Columns.Add("codigo", GetType(Integer))
        General.TB_Acceso.Columns.Add("tipo_acceso", GetType(Integer))
        General.TB_Acceso.Rows.Add(programa, tipo)
    End Sub

    ''' <summary>The user clicks the check of the cell: Mono toggles it in edit mode, and the click on its content posts the tick.</summary>
    Sub Marcar(celda As DataGridViewCell)
        Dim tabla = celda.DataGridView
        tabla.CurrentCell = celda
        tabla.BeginEdit(True)
        DirectCast(tabla.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = True
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(tabla, {New DataGridViewCellEventArgs(tabla.CurrentCell.ColumnIndex, tabla.CurrentCell.RowIndex)})
    End Sub

    ''' <summary>Adds a line of the quantity for each product to the table of the screen's grid GridControl1, as its product picker would.</summary>
    Sub Lineas(pantalla As Form, cantidad As Decimal, ParamArray productos() As String)
        Dim tabla = CType(Ctl(pantalla, "GridControl1").DataSource, DataTable)
        For Each p In productos
            Dim r = tabla.NewRow()
            r("codigo_producto") = p
            r("cantidad") = cantidad
            tabla.Rows.Add(r)
        Next
    End Sub

End Module
