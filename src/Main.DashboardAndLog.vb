' Handlers on the main form for loading message templates, generating and previewing outgoing
' messages, refreshing the sending dashboard, opening the log and examples folders, and cancelling
' a queued message. Generating fills the send grid from the first sheet of the loaded workbook,
' and only a successful merge enables the send and preview buttons. The dashboard is refreshed by
' a button, a menu tab and a timer, all through ActualizarDashboard, which needs a positive user
' id in settings. Most failures are shown in a message box and written to the log, so one failure
' does not stop the form.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Private Sub listPlantillas_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles listPlantillas.SelectionChangeCommitted
        Try

            ' SelectedValue is assigned straight to a String, so the list's value member is
            ' expected to hold the template text; that same text is shown in the confirmation
            ' dialog.
            Dim miTexto As String = listPlantillas.SelectedValue
            ' When ignorarSeleccionPlantilla is True the selection is ignored and the flag is
            ' cleared, so the skip covers only one committed selection; the next one asks again.
            If ignorarSeleccionPlantilla = False Then
                ' The message box is kept only when the user answers Yes; otherwise the current
                ' message text stays unchanged.
                If (MessageBox.Show(miTexto, "Confirme la carga de la plantilla", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes) Then
                    txtTextoMensaje.Text = miTexto
                End If
            Else
                ignorarSeleccionPlantilla = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: al seleccionar plantilla", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error: Guardar plantilla " & ex.Message)
        End Try
    End Sub

    Private Sub btnGenerarMensajes_Click(sender As Object, e As EventArgs) Handles btnGenerarMensajes.Click
        Try

            ' The column count of the first sheet sets the upper limit of the three column pickers
            ' below; it is stored in a Short.
            Dim cont As Short = _Book.Sheets(0).Columns.Count
            ' The three grids are cleared before merging, so rows and errors from an earlier run
            ' do not mix with the new results.
            Me.grid_errores.Clear()
            Me.grid_previewMensajes.Clear()
            Me.grid_mensajesparaenviar.Clear()
            ' A sheet with no columns still gives each picker a maximum of 1 rather than 0.
            If cont = 0 Then cont = 1

            Me.num_columnaFechas.Maximum = cont
            Me.num_columnamensajes.Maximum = cont
            Me.num_columnaTelefonos.Maximum = cont

            ' MezclarTextoyExcel fills grid_mensajesparaenviar from the first sheet; its Boolean
            ' result decides whether sending and previewing are allowed.
            If (MezclarTextoyExcel(Me.grid_mensajesparaenviar, _Book.Sheets(0), True) = True) Then
                Me.btnEnviar.Enabled = True
                Me.btnVistaPrevia.Enabled = True
                ' The message text is saved to settings only after a successful merge, so a failed
                ' attempt does not replace the last good message.
                My.Settings.ultimoMensaje = txtTextoMensaje.Text
                My.Settings.Save()
            Else
                Me.btnEnviar.Enabled = False
                Me.btnVistaPrevia.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Boton probar", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error: Boton probar" & ex.Message)
        End Try
    End Sub

    Private Sub btnVistaPrevia_Click(sender As Object, e As EventArgs) Handles btnVistaPrevia.Click
        tabCont.SelectedTab = tabImpExcel
        C1DockingTab2.SelectedTab = tab_mensajesparaenviar
    End Sub

    ''' <summary>
    ''' Refreshes the dashboard tables and counters for the current user; the button, the menu tab
    ''' and the timer below all call it.
    ''' </summary>
    Sub ActualizarDashboard()
        Try
            ' A user id of zero or less means no user is identified: nothing is filled, and an
            ' error is shown and logged instead.
            If My.Settings.idusuario > 0 Then
                Me.EstadoEnviosHoyTableAdapter.Fill(Me.Ds_mensajes.estadoEnviosHoy, My.Settings.idusuario)
                Me.EstadoTodosEnviosTableAdapter.Fill(Me.Ds_mensajes.estadoTodosEnvios, My.Settings.idusuario)
                ' Unlike the two fills above, the hourly view is filled without a user id.
                Me.VEnviosxHoraTableAdapter.Fill(Me.Ds_mensajes.vEnviosxHora)

                ' The three counters are separate queries, each converted to text for its label.
                Me.txtContarTodosMisSmsHoy.Text = daQueries.contarMisMensajesdeHoy(My.Settings.idusuario).ToString
                Me.contarMisEnviadosHoy.Text = daQueries.contarMisMensajesEnviadosHoy(My.Settings.idusuario).ToString
                Me.contarMisSinEnviar.Text = daQueries.contarMisMensajesSinEnviarHoy(My.Settings.idusuario).ToString
            Else
                MessageBox.Show("Error en Actualizar Dashboard", "Error en actualizar dashboard: Usuario no identificado", MessageBoxButtons.OK, MessageBoxIcon.Error)
                log.WriteErrorToLog("Error en actualizar dashboard: Usuario no identificado")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error en actualizar dashboard", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error en actualizar dashboard" & ex.Message)
        End Try
    End Sub

    Private Sub btnActualizarDashboard_Click(sender As Object, e As EventArgs) Handles btnActualizarDashboard.Click
        tabCont.SelectedTab = tabDashboardEnvios
        ActualizarDashboard()
    End Sub

    Private Sub tabMenuEstadoEnvios_Select(sender As Object, e As EventArgs) Handles tabMenuEstadoEnvios.Select
        tabCont.SelectedTab = tabDashboardEnvios
        ActualizarDashboard()
    End Sub

    Private Sub timerIndicadores_Tick(sender As Object, e As EventArgs) Handles timerIndicadores.Tick
        ActualizarDashboard()
    End Sub

    Private Sub chk_guardarLog_CheckedChanged(sender As Object, e As EventArgs) Handles chk_guardarLog.CheckedChanged
        iniciarLog(chk_guardarLog.Checked)
    End Sub


    ''' <summary>
    ''' Builds the log folder path under the roaming application data folder, using the folder name
    ''' held in My.Settings.logs, and creates the folder if it does not exist; errors are only
    ''' logged.
    ''' </summary>
    Private Sub iniciarLog(guardarlog As Boolean)
        Try
            Dim nombre_carpeta_log As String
            nombre_carpeta_log = Environment.GetFolderPath(
                    Environment.SpecialFolder.ApplicationData) & "\" & My.Settings.logs

            If Not System.IO.Directory.Exists(nombre_carpeta_log) Then
                System.IO.Directory.CreateDirectory(nombre_carpeta_log)
            End If

        Catch ex As Exception
            log.WriteErrorToLog("Error al inicializar log:" & ex.Message)

        End Try
    End Sub


    Private Sub btn_abrirLog_Click(sender As Object, e As EventArgs) Handles btn_abrirLog.Click
        Try
            Dim nombre_carpeta_log As String

            nombre_carpeta_log = Environment.GetFolderPath(
                    Environment.SpecialFolder.ApplicationData) & "\" & My.Settings.logs

            If System.IO.Directory.Exists(nombre_carpeta_log) Then

                ' GetDirectoryName returns the parent of the log folder, so Explorer opens the
                ' application data folder that contains it; if the log folder does not exist,
                ' nothing happens.
                Process.Start("explorer.exe", System.IO.Path.GetDirectoryName(nombre_carpeta_log))
            End If

        Catch ex As Exception
            log.WriteErrorToLog("Error al abrir log:" & ex.Message)

        End Try
    End Sub

    Private Sub abrirEjemplo_btn_Click(sender As Object, e As EventArgs) Handles abrirEjemplo_btn.Click
        Try
            Dim nombre_carpeta_log As String

            nombre_carpeta_log = Environment.GetFolderPath(
                    Environment.SpecialFolder.ApplicationData) & "\" & "ejemplos"

            ' Uses the same pattern as the log button, with a fixed "ejemplos" folder name instead
            ' of a setting.
            If System.IO.Directory.Exists(nombre_carpeta_log) Then

                Process.Start("explorer.exe", System.IO.Path.GetDirectoryName(nombre_carpeta_log))
            End If

        Catch ex As Exception
            log.WriteErrorToLog("Error al abrir carpeta de ejemplos:" & ex.Message)

        End Try
    End Sub


    ''' <summary>
    ''' Opens the file in a new Excel instance through COM interop and writes every sheet's used
    ''' range to the console, row by row.
    ''' </summary>
    Private Sub cargarNumeros(archivo As String)

        Dim xlApp As Microsoft.Office.Interop.Excel.Application
        ' Creates a new instance of Microsoft Excel.
        xlApp = New Microsoft.Office.Interop.Excel.Application
        Dim xlWorkbook As Microsoft.Office.Interop.Excel.Workbook
        xlWorkbook = xlApp.Workbooks.Open(archivo)
        Dim xlMultiRanges(,) As Object
        ' Enumerates the work sheets
        Dim xlWorksheet As Microsoft.Office.Interop.Excel.Worksheet
        ' Enumerates the ranges.
        Dim xlUsedRange As Microsoft.Office.Interop.Excel.Range
        ' Excel collections are 1-based, so sheets are counted from 1.
        For intShCnt As Integer = 1 To xlWorkbook.Sheets.Count
            xlWorksheet = xlWorkbook.Sheets(intShCnt)
            xlUsedRange = xlWorksheet.UsedRange

            ' Retrieve cell content
            xlMultiRanges = xlUsedRange.Value(xlApp.XlRangeValueDataType.xlRangeValueDefault)

            If xlMultiRanges IsNot Nothing Then
                Console.WriteLine("Length: {0}", xlMultiRanges.Length)
                Dim upperBoundDimension0 As Integer = xlMultiRanges.GetUpperBound(0)
                Dim upperBoundDimension1 As Integer = xlMultiRanges.GetUpperBound(1)
                Console.WriteLine("Dimension 0: {0}", upperBoundDimension0)
                Console.WriteLine("Dimension 1: {0}", upperBoundDimension1)
                For rowCount As Integer = 1 To upperBoundDimension0
                    For colCount As Integer = 1 To upperBoundDimension1
                        Dim item As String = xlMultiRanges(rowCount, colCount)
                        Console.Write(item)
                        Console.Write(" "c)
                    Next
                    Console.WriteLine()
                Next
            End If
        Next
        ' Close Workbook.
        xlWorkbook.Close()
    End Sub

    ''' <summary>
    ''' Fills messages2 with the FillBy query of its table adapter; on failure only the exception
    ''' message is shown, without logging.
    ''' </summary>
    Private Sub FillByToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Messages2TableAdapter.FillBy(Me.Ds_mensajes.messages2)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub EnviandoBtnCancelar_Click(sender As Object, e As EventArgs) Handles EnviandoBtnCancelar.Click
        Try
            ' Count on the String counts its characters, so an empty id field skips cancelling
            ' with no message.
            If enviandoIdMensaje.Text.Count > 0 Then

                If (MessageBox.Show("Confirme CANCELAR el mensaje con ID #" & enviandoIdMensaje.Text, "CONFIRMAR MENSAJE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then


                    ' The id text is passed as the third argument with the first two set to 0; a
                    ' positive result means the message was cancelled.
                    Dim resultado As Long = da_mensajesNuevo.CancelarMensaje(0, 0, enviandoIdMensaje.Text)

                    If resultado > 0 Then
                        MessageBox.Show("MENSAJE CANCELADO CORRECTAMENTE",
                      "MENSAJE CANCELADO", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Else
                        ' A result of zero or less is shown to the user as the error number.
                        MessageBox.Show("ERROR AL CANCELAR, error #" & resultado.ToString,
                      "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)

                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Actualizar mensajes de salida", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error: Actualizar mensajes de salida" & ex.Message)
        End Try
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose; the base form is disposed in
            ' Finally even if releasing them throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
