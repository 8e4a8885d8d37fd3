Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Step 1: picks a workbook and shows its first sheet and the first rows of its preview.
    ''' </summary>
    Private Sub btnSeleccionaArchivo_Click(sender As Object, e As EventArgs) Handles btnSeleccionaArchivo.Click
        ' A cancelled dialog exits before anything is loaded, so the current workbook, the saved
        ' path and the button states stay as they were.
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.DefaultExt = "xls"
        openFileDialog.FileName = "*.xls"

        If openFileDialog.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        CargarArchivoExcel(openFileDialog.FileName)
    End Sub

    Private Sub CargarArchivoExcel(archivo As String)
        Try
            ' If the load or either grid fill throws, control jumps to the Catch, so the saved
            ' path, the textbox and the Step 2 button change only after a successful load.
            _Book.Load(archivo)
            LoadSheet(_flex_excel, _Book.Sheets(0), True)
            VistaPreviaHoja(grid_previewExcel, _Book.Sheets(0), True)

            ' The saved path is later written into the load record by btnEnviar_Click, as
            ' "Archivo: " plus this value.
            My.Settings.archivo = archivo
            txt_archivo_excel.Text = archivo
            txt_archivo_excel.ToolTip = archivo
            My.Settings.Save()
            ' Step 2 reads the loaded sheet, so it is enabled only now.
            Me.btnGenerarMensajes.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Seleccionar archivo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error: Seleccionar archivo " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Step 3: registers each generated message with a phone number as PENDIENTE, under a new load
    ''' of the current user.
    ''' </summary>
    Private Sub btnEnviar_Click(sender As Object, e As EventArgs) Handles btnEnviar.Click
        Try
            ' The load record is created first so every inserted message can carry its id. Its
            ' message count and file are filled in by UpdateCarga after the loop.
            Dim idcarga As Integer = CInt(daLogCarga.InsertNuevo())
            Dim cont As Integer = 0

            ' Row 0 is never read. Column 1 must convert with CDate, and columns 2 and 3 are
            ' passed on as text.
            For i As Integer = 1 To grid_mensajesparaenviar.Rows.Count - 1
                ' Rows with an empty column 2 are skipped and not counted. For example, 10 data
                ' rows with 2 blank give cont = 8.
                If grid_mensajesparaenviar(i, 2) Is Nothing OrElse grid_mensajesparaenviar(i, 2).ToString.Length = 0 Then Continue For
                da_mensajesNuevo.InsertMensaje(CDate(grid_mensajesparaenviar(i, 1)), grid_mensajesparaenviar(i, 2).ToString,
                                               grid_mensajesparaenviar(i, 3).ToString, "EXCEL", idcarga, My.Settings.idusuario)
                cont += 1
            Next

            daLogCarga.UpdateCarga(cont, "Archivo: " & My.Settings.archivo, My.Settings.idusuario, idcarga)
            lblStatus.Text = "Carga:" & idcarga
            MessageBox.Show("Se registraron " & cont & " mensajes para enviar en la carga " & idcarga & ".", "Mensajes registrados", MessageBoxButtons.OK, MessageBoxIcon.Information)
            tabCont.SelectedTab = tabMensajesEnviados
            ' The outgoing list is reloaded so the newly registered messages show on the selected
            ' tab.
            ActualizarMensajes()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Enviar mensajes", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error: Enviar mensajes " & ex.Message)
        End Try
    End Sub

End Class
