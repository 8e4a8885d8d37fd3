' Event handlers and helpers for the main form: they copy grid cell styles into spreadsheet
' styles, switch tabs, and refill the outgoing, incoming and load-history grids by date range.
' They also rewrite send dates, delete, resend or cancel queued messages, and maintain message
' templates and number lists. They share the _Book workbook, the _styles cache, the typed datasets
' filled by the table adapters, and My.Settings.idusuario, which scopes most queries to the
' current user. Each action that changes outgoing messages in the database ends by calling
' ActualizarMensajes, so the grid is refilled from the database rather than edited in memory.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Xml.XPath
Imports System.Data.OleDb
Imports System.IO



Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Partial Public Class Main
    Inherits System.Windows.Forms.Form


#Region "copiar hoja a html"

    ''' <summary>
    ''' Builds an XLStyle on _Book that matches a grid CellStyle, and memoizes it in _styles keyed
    ''' by the CellStyle instance, so each distinct style yields a single workbook style. A Nothing
    ''' style returns Nothing, and the cells that use it keep the workbook default.
    ''' </summary>
    Private Function StyleFromFlex(ByVal style As CellStyle) As XLStyle
        If style Is Nothing Then
            Return Nothing
        End If
        ' A cached entry is returned as is, so attributes are copied only on the first call; later
        ' changes to the same CellStyle object are not reflected in the returned XLStyle.
        If _styles.Contains(style) Then
            Return CType(_styles(style), XLStyle)
        End If
        ' create
        Dim xls As New XLStyle(_Book)
        ' copy attributes
        xls.Font = style.Font
        ' The background is copied only when it differs from the window color, leaving default
        ' cells uncolored. ARGB integers are compared because Color equality also compares whether
        ' a color is named, so a system color and an identical literal color would count as
        ' different.
        If style.BackColor.ToArgb() <> SystemColors.Window.ToArgb() Then
            xls.BackColor = style.BackColor
        End If
        xls.WordWrap = style.WordWrap
        ' The .NET format string is translated into its Excel equivalent, so number and date cells
        ' keep their display format in the workbook.
        xls.Format = XLStyle.FormatDotNetToXL(style.Format)

        ' rotation?
        Select Case style.TextDirection
            ' Only the Up and Down text directions set a rotation; any other direction leaves the
            ' XLStyle's default rotation.
            Case TextDirectionEnum.Up
                xls.Rotation = 90
            Case TextDirectionEnum.Down
                xls.Rotation = 180
        End Select

        ' alignment
        Select Case style.TextAlign
            ' Each grid alignment combines a horizontal and a vertical part, which map to separate
            ' XLStyle properties. For example, RightCenter sets AlignHorz to Right and AlignVert
            ' to Center.
            Case TextAlignEnum.CenterBottom
                xls.AlignHorz = XLAlignHorzEnum.Center
                xls.AlignVert = XLAlignVertEnum.Bottom
            Case TextAlignEnum.CenterCenter
                xls.AlignHorz = XLAlignHorzEnum.Center
                xls.AlignVert = XLAlignVertEnum.Center
            Case TextAlignEnum.CenterTop
                xls.AlignHorz = XLAlignHorzEnum.Center
                xls.AlignVert = XLAlignVertEnum.Top

            Case TextAlignEnum.GeneralBottom
                xls.AlignHorz = XLAlignHorzEnum.General
                xls.AlignVert = XLAlignVertEnum.Bottom
            Case TextAlignEnum.GeneralCenter
                xls.AlignHorz = XLAlignHorzEnum.General
                xls.AlignVert = XLAlignVertEnum.Center
            Case TextAlignEnum.GeneralTop
                xls.AlignHorz = XLAlignHorzEnum.General
                xls.AlignVert = XLAlignVertEnum.Top

            Case TextAlignEnum.LeftBottom
                xls.AlignHorz = XLAlignHorzEnum.Left
                xls.AlignVert = XLAlignVertEnum.Bottom
            Case TextAlignEnum.LeftCenter
                xls.AlignHorz = XLAlignHorzEnum.Left
                xls.AlignVert = XLAlignVertEnum.Center
            Case TextAlignEnum.LeftTop
                xls.AlignHorz = XLAlignHorzEnum.Left
                xls.AlignVert = XLAlignVertEnum.Top

            Case TextAlignEnum.RightBottom
                xls.AlignHorz = XLAlignHorzEnum.Right
                xls.AlignVert = XLAlignVertEnum.Bottom
            Case TextAlignEnum.RightCenter
                xls.AlignHorz = XLAlignHorzEnum.Right
                xls.AlignVert = XLAlignVertEnum.Center
            Case TextAlignEnum.RightTop
                xls.AlignHorz = XLAlignHorzEnum.Right
                xls.AlignVert = XLAlignVertEnum.Top
            Case Else
                ' An unmapped alignment trips the assertion only in debug builds; in release
                ' builds the style keeps the default alignment and is still cached.
                Debug.Assert(False)
        End Select

        ' remember in table
        _styles.Add(style, xls)

        ' done
        Return xls

    End Function

#End Region


    ''' <summary>
    ''' Selecting the received-messages menu tab shows the incoming messages page in the main tab
    ''' container.
    ''' </summary>
    Private Sub tabMenuRecibidos_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabMenuRecibidos.Select
        tabCont.SelectedTab = tabMensajesEntrantes
    End Sub


    ''' <summary>
    ''' Selecting the loads menu tab shows the load history page.
    ''' </summary>
    Private Sub tabMenuCargas_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabMenuCargas.Select
        tabCont.SelectedTab = tabCargas
    End Sub


    ''' <summary>
    ''' Writes the chosen date into column 1 of every data row of the send grid. It requires a
    ''' loaded file, meaning preview rows exist, and a non-null date; each failed precondition shows
    ''' a warning instead.
    ''' </summary>
    Private Sub btn_cambiarfecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cambiarfecha.Click
        Try
            If grid_previewMensajes.Rows.Count > 0 Then
                If Not date_cambiarfecha.ValueIsNull Then

                    ' Compared against Now.Date, so any time today passes silently. Choosing
                    ' yesterday raises the prompt, and answering No exits before any row changes.
                    If date_cambiarfecha.Value < Now.Date Then
                        If MessageBox.Show("Seleccionó una fecha anterior a hoy /n es probable que sus mensajes no se envíen, desea continuar?, /n NO para elegir otra fecha SI para continuar", "Fecha incorrecta, la fecha debe ser hoy o posterior", MessageBoxButtons.YesNo, MessageBoxIcon.Stop) = Windows.Forms.DialogResult.No Then
                            Exit Sub
                        End If
                    End If

                    'hacemos un ciclo para cambiar las fechas a cada fila en la grilla
                    For i As Integer = 1 To (grid_mensajesparaenviar.Rows.Count - 1)
                        ' Rows with nothing in column 1 keep it empty in both grids.
                        If Not grid_mensajesparaenviar(i, 1) Is Nothing Then
                            ' The preview grid may have fewer rows than grid_mensajesparaenviar,
                            ' so a preview row is written only while i is below its row count.
                            ' For example, with 5 preview rows, only preview rows 1 to 4 change,
                            ' while every qualifying row in the send grid changes.
                            If i < grid_previewMensajes.Rows.Count Then
                                grid_previewMensajes(i, 1) = date_cambiarfecha.Value
                            End If
                            grid_mensajesparaenviar(i, 1) = date_cambiarfecha.Value
                        End If
                    Next

                Else
                    MessageBox.Show("Elija una fecha para cambiar", "Elejir fecha", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                MessageBox.Show("No ha cargado un archivo .xls", "Cargar un archivo .xls", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If


        Catch ex As Exception
            ' Rows written before an exception keep their new date; the error is shown and also
            ' logged.
            MessageBox.Show(ex.Message, "Error: Cambiar Fecha", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error: Cambiar Fecha" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refills the outgoing messages and then brings their tab to the front.
    ''' </summary>
    Private Sub butActualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butActualizar.Click
        ActualizarMensajes()
        C1DockingTab2.SelectedTab = tab_mensajesparaenviar
    End Sub

    ''' <summary>
    ''' Refills Ds_mensajes.messages2 with the current user's messages between dateDesde and
    ''' dateHasta, replacing what the grid showed. The delete, resend and cancel handlers call it
    ''' afterwards so the grid reflects the database state.
    ''' </summary>
    Private Sub ActualizarMensajes()
        Try

            Me.da_mensajes.FillByRangodeFechasyUsuario(Me.Ds_mensajes.messages2, dateDesde.Value(), dateHasta.Value, My.Settings.idusuario)
            gridEnviando.Refresh()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Actualizar mensajes de salida", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error: Actualizar mensajes de salida" & ex.Message)
        End Try
    End Sub

    Private Sub butActualizar2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butActualizar2.Click
        ActualizarEntrantes()

    End Sub

    ''' <summary>
    ''' Refills incoming messages for the dateDesde2 to dateHasta2 range; unlike the outgoing query,
    ''' no user id is passed.
    ''' </summary>
    Private Sub ActualizarEntrantes()
        Try

            Me.MessagesInTableAdapter.FillByRangodeFechas(Me.Ds_mensajes.messagesIn, dateDesde2.Value(), dateHasta2.Value())
            gridMessagesIn.Refresh()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Actualizar mensajes de entrada", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error: Actualizar mensajes de entrada" & ex.Message)
        End Try
    End Sub

    Private Sub butActualizar21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butActualizar21.Click
        ActualizarCargas()
    End Sub

    ''' <summary>
    ''' Fills the two load-history tables from the same dateDesde3 to dateHasta3 range. Only the
    ''' status query takes the user id, and if it throws, the load log is not refilled.
    ''' </summary>
    Private Sub ActualizarCargas()
        Try
            Me.EstadoTodosEnviosTableAdapter.FillByFechas(Me.Ds_mensajes.estadoTodosEnvios, dateDesde3.Value, dateHasta3.Value, My.Settings.idusuario)
            Me.LogCargadeDatosTableAdapter.FillByRangodeFechas(Me.Ds_mensajes.logCargadeDatos, dateDesde3.Value, dateHasta3.Value)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Actualizar historico de cargas", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error: Actualizar historico de cargas" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Only when ConfigurarConexion reports success are the new connection string displayed and the
    ''' data reloaded. The connection is tested and its status displayed in either case.
    ''' </summary>
    Private Sub btnConexion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConexion.Click
        If ConfigurarConexion() Then
            Me.textConnstring.Text = My.Settings.SMSEngineConnectionString
            IniciarDatos()
        End If
        mostrarEstadoConexion(testConexion())
    End Sub

    ''' <summary>
    ''' Shows the tab with the raw data read from the loaded file.
    ''' </summary>
    Private Sub link_verdatos_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_verdatos.LinkClicked
        C1DockingTab2.SelectedTab = tab_datosdelarchivo
    End Sub

    ''' <summary>
    ''' Shows the tab with the messages built for sending.
    ''' </summary>
    Private Sub link_vermensajes_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_vermensajes.LinkClicked
        C1DockingTab2.SelectedTab = tab_mensajesparaenviar
    End Sub

    ''' <summary>
    ''' Deletes the unsent messages of the load selected in gridCargados. It counts them first so
    ''' the confirmation can state the number, and the same pre-deletion count is shown afterwards.
    ''' </summary>
    Private Sub mnuEliminarCarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEliminarCarga.Click
        Try
            Dim fila As System.Data.DataRowView
            Dim dr As DataRow
            Dim id As Integer      'id de la fila actual
            Dim cont As Integer    'cantidad de elementos de la cola a eliminar

            fila = TryCast(gridCargados.CurrentItem, System.Data.DataRowView)
            dr = fila.Row
            ' The Id text is converted implicitly to Integer; a non-numeric value throws and is
            ' reported by the Catch.
            id = dr("Id").ToString

            cont = Me.daQueries.ContarMensajesNoEnviados(id)

            If MessageBox.Show("Eliminar el ID:" & id & " ? " & vbNewLine & _
                               " Esta operación eliminará los " & cont & " mensajes no enviados de esta carga", _
                           "Eliminar datos?", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) _
                           = Windows.Forms.DialogResult.Yes Then

                ' Only unsent messages of the load are removed. The view then switches to the
                ' sent-messages tab and the outgoing grid is refilled.
                Me.da_mensajesNuevo.DeleteNoEnviados(id)

                tabCont.SelectedTab = tabMensajesEnviados
                lblStatus.Text = "Eliminado:" & id
                MessageBox.Show("Se eliminaron " & cont & " mensajes.")
                ActualizarMensajes()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: No se pudo Eliminar carga", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error: Eliminar carga" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resends the unsent messages of the selected load after a confirmation that shows how many
    ''' are pending.
    ''' </summary>
    Private Sub menuReenviarCola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReenviarCola.Click
        Try
            Dim fila As System.Data.DataRowView
            Dim dr As DataRow
            Dim id As Integer      'id de la fila actual
            Dim cont As Integer    'cantidad de elementos de la cola a eliminar

            fila = TryCast(gridCargados.CurrentItem, System.Data.DataRowView)
            dr = fila.Row
            id = dr("id").ToString
            cont = Me.daQueries.ContarMensajesNoEnviados(id)

            If MessageBox.Show("Reprocesar el ID:" & id & " ? " & vbNewLine & _
                                " Esta operación reintentará el envío de los " & cont & " mensajes no enviados en esta carga", _
                            "Reprocesar carga?", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) _
                            = Windows.Forms.DialogResult.Yes Then

                ' cont is overwritten with the number returned by ReprocesarNoEnviados. When it is
                ' 0, nothing is shown and the grid is not refilled.
                cont = Me.da_mensajesNuevo.ReprocesarNoEnviados(id)

                If cont > 0 Then
                    tabCont.SelectedTab = tabMensajesEnviados
                    lblStatus.Text = "Reintentando la carga:" & id
                    MessageBox.Show("Se procesaron " & cont & " mensajes.")
                    ActualizarMensajes()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: No se pudo Reenviar cola", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error: Reenviar cola " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Marks the selected outgoing message for resending, then checks whether it is now pending to
    ''' decide which message to show.
    ''' </summary>
    Private Sub ReenviarMensajeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReenviarMensajeToolStripMenuItem.Click
        Dim fila As System.Data.DataRowView
        Dim dr As DataRow
        Dim id As Integer      'id de la fila actual
        Dim cont As Integer    'cantidad de elementos de la cola a eliminar

        fila = TryCast(gridEnviando.CurrentItem, System.Data.DataRowView)
        ' With no current row there is no message to resend.
        If fila Is Nothing Then Exit Sub
        dr = fila.Row
        id = dr("id").ToString
        Me.da_mensajesNuevo.ReprocesarUnMensaje(id)
        ' A pending count above 0 means the reprocess took effect. Otherwise the message had
        ' already been sent, and the grid is left as it was.
        cont = daQueries.ContarSiMensajeEstaPendiente(id)
        If cont > 0 Then
            ActualizarMensajes()
            MessageBox.Show("El mensaje " & id & " se marcó como PENDIENTE.")
        Else
            MessageBox.Show("El mensaje ya ha sido enviado, no se reprocesará.")
        End If

    End Sub

    ''' <summary>
    ''' Deletes the selected outgoing message after confirmation. The prompt states that an audit
    ''' record is kept; the shown code only passes the id.
    ''' </summary>
    Private Sub EliminarMensajeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EliminarMensajeToolStripMenuItem.Click
        Dim fila As System.Data.DataRowView
        Dim dr As DataRow
        Dim id As Integer      'id de la fila actual
        Dim errorcode, affectedrows As Integer

        Try
            fila = TryCast(gridEnviando.CurrentItem, System.Data.DataRowView)
            dr = fila.Row
            id = dr("id").ToString

            '### ELIMINAR MENSAJE
            If MessageBox.Show("Confirma ELIMINAR el mensaje con ID=" & id & vbLf & vbLf & _
                                "El mensaje será eliminado de los reportes de envío" & vbLf & _
                                "pero se mantendrá un registro para auditoría", "ELIMINAR MENSSAJE ?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) _
                = Windows.Forms.DialogResult.Yes Then


                ' errorcode is read after this call as the outcome: 0 refills the grid and
                ' confirms, and any other value is shown as an error number.
                Me.da_mensajesNuevo.EliminarMensaje(affectedrows, errorcode, id)

                If errorcode = 0 Or IsDBNull(errorcode) Then
                    ActualizarMensajes()
                    MessageBox.Show("El mensaje " & id & " se ha eliminado.", "MENSAJE ELIMINADO", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("Error al cancelar mensaje. Error #" & errorcode.ToString, "ERROR", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: al guardar plantilla", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error al cancelar mensaje. Erro #" & errorcode.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the selected outgoing message after confirmation, using the same errorcode
    ''' convention as deletion: 0 means success.
    ''' </summary>
    Private Sub CancelarMensajeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelarMensajeToolStripMenuItem.Click
        Dim fila As System.Data.DataRowView
        Dim dr As DataRow
        Dim id As Integer      'id de la fila actual
        Dim errorcode, affectedrows As Integer

        Try
            fila = TryCast(gridEnviando.CurrentItem, System.Data.DataRowView)
            dr = fila.Row
            id = dr("id").ToString


            '### CANCELAR mensaje
            If MessageBox.Show("Confirma CANCELAR el mensaje con ID=" & id, "CONFIRMAR CANCELAR MENSSAJE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) _
                = Windows.Forms.DialogResult.Yes Then


                ' The grid is refilled only on success, so a failed cancel leaves the displayed
                ' status unchanged.
                Me.da_mensajesNuevo.CancelarMensaje(affectedrows, errorcode, id)

                If errorcode = 0 Or IsDBNull(errorcode) Then
                    ActualizarMensajes()
                    MessageBox.Show("El mensaje " & id & " se marcó como CANCELADO.", "MENSAJE CANCELADO", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("Error al cancelar mensaje. Erro #" & errorcode.ToString, "ERROR", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: al guardar plantilla", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error al cancelar mensaje. Erro #" & errorcode.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the current message text as a new template of kind "Excel" for the current user, then
    ''' refills four tables so every list and template view includes it.
    ''' </summary>
    Private Sub guardarPlantilla_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles guardarPlantilla.LinkClicked
        Try
            If MessageBox.Show("Esta seguro de guardar esta plantilla?", "Guardar la plantilla?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' The flag is raised before the refills rebind the template sources, and it is not
                ' reset in this handler.
                ignorarSeleccionPlantilla = True
                Me.qplantillas.InsertPlantilla(txtTextoMensaje.Text, "Excel", My.Settings.idusuario)
                Me.ListasTableAdapter1.FillByIdusuario(Me.ds_plantillas.listas, My.Settings.idusuario)
                Me.MisPlantillasTableAdapter.Fill(Me.ds_plantillas.misPlantillas, My.Settings.idusuario)
                Me.PlantillasTableAdapter.FillByTraerPlantillasExcel(Me.ds_plantillas.plantillas, My.Settings.idusuario)
                Me.PlantillasTableAdapterConfig.FillByidusuario(Me.Ds_configuracion.plantillas, My.Settings.idusuario)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: al guardar plantilla", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error: Guardar plantilla " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the characters left in the template text: the limit is 150 under the PYME license and
    ''' 160 otherwise. For example, 40 characters leave 110 or 120. The result turns negative past
    ''' the limit.
    ''' </summary>
    Private Sub TextoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextoTextBox.TextChanged
        If My.Settings.licVersion = "PYME" Then
            lblcaracteresGestPlantillas.Text = 150 - TextoTextBox.Text.Length
        Else
            lblcaracteresGestPlantillas.Text = 160 - TextoTextBox.Text.Length
        End If
    End Sub

    ''' <summary>
    ''' Left empty; list selection is handled in ListasBindingSource_PositionChanged.
    ''' </summary>
    Private Sub ListasBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListasBindingSource.CurrentChanged
    End Sub


    ''' <summary>
    ''' Saves the edited template. Validate commits pending control edits, and the owner and
    ''' timestamp are then set to the current user and time before the row is written to the
    ''' database.
    ''' </summary>
    Private Sub btnGuardarPlantillas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardarPlantillas.Click

        Try
            Me.Validate()
            Me.IdusuarioTextBox.Text = My.Settings.idusuario
            Me.FechaDateTimePicker.Value = Now
            ' Mono's EndEdit does not read the bound controls back into the row, so they are written first.
            For Each control As Control In {TextoTextBox, FechaDateTimePicker, IdusuarioTextBox}
                ' Only the first binding of each control is written, so each of these three
                ' controls must have exactly one relevant binding at index 0.
                control.DataBindings(0).WriteValue()
            Next
            ' EndEdit must come after the values are written, or UpdateAll would save the row
            ' without them. Both template tables are then refilled from the database.
            Me.PlantillasBindingSourceConfig.EndEdit()
            Me.dsConfiguracionTableAdapterManager.UpdateAll(Me.Ds_configuracion)

            Me.PlantillasTableAdapterConfig.FillByidusuario(Me.Ds_configuracion.plantillas, My.Settings.idusuario)
            Me.PlantillasTableAdapter.FillByIdusuario(Me.ds_plantillas.plantillas, My.Settings.idusuario)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: al actualizar plantilla", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error: Actualizar plantilla " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the template at the binding source's current position, using that position as a row
    ''' index into the table. The two match only while the binding source shows the rows in table
    ''' order.
    ''' </summary>
    Private Sub btnEliminarPlantilla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Ds_configuracion.plantillas.Rows(PlantillasBindingSourceConfig.Position).Delete()
        Me.dsConfiguracionTableAdapterManager.UpdateAll(Me.Ds_configuracion)
        Me.PlantillasTableAdapterConfig.FillByidusuario(Me.Ds_configuracion.plantillas, My.Settings.idusuario)
    End Sub

    ''' <summary>
    ''' Adds a blank template row to the binding source; it reaches the database only when
    ''' btnGuardarPlantillas saves it.
    ''' </summary>
    Private Sub btnNuevaPlantilla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.PlantillasBindingSourceConfig.AddNew()
    End Sub

    ''' <summary>
    ''' Narrows the template table to the current user's templates matching the search text;
    ''' btnMostrarTodasPlantillas restores the full list.
    ''' </summary>
    Private Sub btnBuscarPlantillas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarPlantillas.Click
        Me.PlantillasTableAdapterConfig.FillByBuscar(Me.Ds_configuracion.plantillas, txtBuscarPlantilla.Text, My.Settings.idusuario)
    End Sub

    Private Sub btnMostrarTodasPlantillas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMostrarTodasPlantillas.Click
        Me.PlantillasTableAdapterConfig.FillByidusuario(Me.Ds_configuracion.plantillas, My.Settings.idusuario)
    End Sub

    Private Sub ListasBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListasBindingSource.PositionChanged
        Dim idL As Integer
        ' An empty list of lists leaves the position at -1, with no row to read.
        If ListasBindingSource.Position < 0 Then Exit Sub
        ' The selected list's id is read by position. Its numbers are then loaded, counted from
        ' the rows just filled, and shown together with the date of its last load.
        idL = ds_plantillas.listas.Rows(ListasBindingSource.Position()).Item("id")

        Lista_numerosTableAdapter1.FillByidlista(Me.ds_plantillas.lista_numeros, idL)
        lblContNumeros.Text = "Total Numeros: " & ds_plantillas.lista_numeros.Rows.Count
        lblUltimaCarga.Text = "Ultima Carga: " & daListasNumeros.FechaUltimaCarga(idL).ToString
        ' Copies the bound list name into the selected-list box.
        txtListaSeleccionada.Text = NombreTextBox.Text
    End Sub

    Private Sub btnVaciarLista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVaciarLista.Click
        ' With no lists the position is -1, with no list to change.
        If ListasBindingSource.Position < 0 Then Exit Sub
        ' Empties the selected list after confirmation, then reloads its numbers so the grid shows
        ' it empty. The count label set on selection is not refreshed here.
        If MessageBox.Show(" Realmente desea eliminar todos los números de la lista: " & NombreTextBox.Text, _
                           " Eliminar numeros?", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            Dim idL As Integer
            idL = ds_plantillas.listas.Rows(ListasBindingSource.Position()).Item("id")
            daListasNumeros.VaciarLista(ds_plantillas.listas.Rows(ListasBindingSource.Position()).Item("id"))
            Lista_numerosTableAdapter1.FillByidlista(Me.ds_plantillas.lista_numeros, idL)

        End If
    End Sub

    Private Sub btnEliminarDuplicados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminarDuplicados.Click
        ' With no lists the position is -1, with no list to change.
        If ListasBindingSource.Position < 0 Then Exit Sub
        ' Removes repeated numbers from the selected list in the database, then reloads the list
        ' so the grid shows the remaining entries.
        If MessageBox.Show(" Eliminar números DUPLICADOS de la lista: " & NombreTextBox.Text, _
                           " Eliminar Duplicados?", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            Dim idL As Integer
            idL = ds_plantillas.listas.Rows(ListasBindingSource.Position()).Item("id")
            daListasNumeros.EliminarDuplicados(ds_plantillas.listas.Rows(ListasBindingSource.Position()).Item("id"))


            Lista_numerosTableAdapter1.FillByidlista(Me.ds_plantillas.lista_numeros, idL)

        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick an .xls file, loads it into _Book, saves its path in settings, and builds
    ''' the numbers from it before enabling sending.
    ''' </summary>
    Private Sub bt_cargar_lista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_cargar_lista.Click
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.DefaultExt = "xls"
        openFileDialog.FileName = "*.xls"

        If openFileDialog.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If


        ' The workbook and its tab pages are cleared before the existence check, so a missing file
        ' leaves both empty even though nothing new is loaded.
        _Book.Clear()
        _tab.TabPages.Clear()
        If File.Exists(openFileDialog.FileName) Then
            _Book.Load(openFileDialog.FileName)
        Else
            Exit Sub
        End If

        ' Saving the path in settings keeps it available after the application restarts.
        My.Settings.archivo = openFileDialog.FileName
        txt_archivo_excel.Text = openFileDialog.FileName
        txt_archivo_excel.ToolTip = openFileDialog.FileName
        My.Settings.Save()

        cargarNumeros(openFileDialog.FileName)
        Me.btnEnviar.Enabled = True
    End Sub

    ''' <summary>
    ''' When sending immediately, the column that supplies send dates is not used, so its selector
    ''' is disabled.
    ''' </summary>
    Private Sub chk_enviarahora_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_enviarahora.CheckedChanged
        num_columnaFechas.Enabled = Not chk_enviarahora.Checked
    End Sub

End Class
