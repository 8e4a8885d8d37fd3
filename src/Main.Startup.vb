Imports System.Data.SqlClient

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' iniciarLog runs first because IniciarDatos and testConexion both write their failures
    ''' through log; the connection string box shows the stored string whether or not the test that
    ''' follows succeeds.
    ''' </summary>
    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        iniciarLog(chk_guardarLog.Checked)
        IniciarDatos()
        Me.textConnstring.Text = My.Settings.SMSEngineConnectionString
        ' The status is tested once here: testConexion logs any failure and returns False, so a
        ' server that is down at start shows as disconnected instead of stopping the form from
        ' loading.
        mostrarEstadoConexion(testConexion())
        ' The dashboard is refreshed on every tick (ActualizarDashboard).
        timerIndicadores.Start()
        ' Mono binds a control only once it has a window handle: the templates screen's bound controls,
        ' hidden ones included, get theirs now.
        For Each control As Control In {TextoTextBox, FechaDateTimePicker, IdusuarioTextBox}
            ' Reading Handle is what creates the window handle; the value itself is never used.
            Dim ventana As IntPtr = control.Handle
        Next
        ' Mono's AddNew leaves the position where it was: the new template becomes the current row.
        AddHandler PlantillasBindingSourceConfig.ListChanged, Sub(origen, cambio) If cambio.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then PlantillasBindingSourceConfig.Position = cambio.NewIndex
    End Sub

    ''' <summary>
    ''' Creates the adapters that the form's code uses and loads the user's lists and templates.
    ''' </summary>
    Private Sub IniciarDatos()
        ' A failure in any step, whether creating an adapter or filling a table, skips every later
        ' step, so later adapters stay unassigned and later tables stay empty; the error is shown
        ' and logged but not rethrown.
        Try
            da_mensajes = New ds_mensajesTableAdapters.messages2TableAdapter
            da_mensajesNuevo = New ds_mensajesTableAdapters.messagesNuevoTableAdapter
            daMensajesIn = New ds_mensajesTableAdapters.messagesInTableAdapter
            daLogCarga = New ds_mensajesTableAdapters.logCargadeDatosTableAdapter
            daQueries = New ds_mensajesTableAdapters.QueriesTableAdapter
            qplantillas = New ds_plantillasTableAdapters.QueriesTableAdapter
            daListasNumeros = New ds_plantillasTableAdapters.lista_numerosTableAdapter

            ' Every fill is filtered by the same user id from the settings; three tables go into
            ' ds_plantillas and the configuration screen's templates go into Ds_configuracion.
            Me.ListasTableAdapter1.FillByIdusuario(Me.ds_plantillas.listas, My.Settings.idusuario)
            Me.MisPlantillasTableAdapter.Fill(Me.ds_plantillas.misPlantillas, My.Settings.idusuario)
            Me.PlantillasTableAdapter.FillByTraerPlantillasExcel(Me.ds_plantillas.plantillas, My.Settings.idusuario)
            Me.PlantillasTableAdapterConfig.FillByidusuario(Me.Ds_configuracion.plantillas, My.Settings.idusuario)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Iniciar datos", MessageBoxButtons.OK, MessageBoxIcon.Error)
            log.WriteErrorToLog("Error: Iniciar datos " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for the connection string, showing the current one. An accepted string is stored in the
    ''' settings; an empty answer (Cancel) keeps the current one.
    ''' </summary>
    Private Function ConfigurarConexion() As Boolean
        ' InputBox returns an empty string both on Cancel and when the user clears the box, so
        ' neither case can store an empty connection string.
        Dim cadena As String = InputBox("Cadena de conexión al servidor SMSEngine", "Configurar conexión", My.Settings.SMSEngineConnectionString)
        If cadena.Length = 0 Then Return False
        My.Settings.ConnectionString = cadena
        Return True
    End Function

    ''' <summary>
    ''' Opens a connection with the stored string and closes it at once. Any exception, including
    ''' one for a badly formed string thrown by the constructor, is logged and turned into False
    ''' instead of propagating.
    ''' </summary>
    Private Function testConexion() As Boolean
        Try
            Using conexion As New SqlConnection(My.Settings.SMSEngineConnectionString)
                conexion.Open()
            End Using
            Return True
        Catch ex As Exception
            log.WriteErrorToLog("Error: Probar conexion " & ex.Message)
            Return False
        End Try
    End Function

    Private Sub mostrarEstadoConexion(conectado As Boolean)
        If conectado Then
            rib_status.Text = "Conectado"
            rib_status2.Text = "Conectado"
        Else
            rib_status.Text = "Desconectado.."
            rib_status2.Text = "Desconectado"
        End If
    End Sub

    Private Function recortarTexto(texto As String) As String
        ' Keeps at most limiteTextoMensaje characters from the start: with a limit of 160, a
        ' 200-character text comes back as its first 160, and a shorter one comes back unchanged.
        ' Strings.Left gives an empty string for Nothing and throws if the limit is negative.
        Return Strings.Left(texto, CInt(My.Settings.limiteTextoMensaje))
    End Function

    ''' <summary>
    ''' Each menu tab's Select handler shows the matching page of tabCont, so the menu and the page
    ''' area stay in step.
    ''' </summary>
    Private Sub TabMenuPlantillas_Select(sender As Object, e As EventArgs) Handles TabMenuPlantillas.Select
        tabCont.SelectedTab = tabPlantillas
    End Sub

    Private Sub tabMenuEnviados_Select(sender As Object, e As EventArgs) Handles tabMenuEnviados.Select
        tabCont.SelectedTab = tabMensajesEnviados
    End Sub

    Private Sub tabMenuImpExcel_Select(sender As Object, e As EventArgs) Handles tabMenuImpExcel.Select
        tabCont.SelectedTab = tabImpExcel
    End Sub

    Private Sub tabMenuImpServidor_Select(sender As Object, e As EventArgs) Handles tabMenuImpServidor.Select
        tabCont.SelectedTab = tabImpServidor
    End Sub

    Private Sub tabMenuListas_Select(sender As Object, e As EventArgs) Handles tabMenuListas.Select
        tabCont.SelectedTab = tabListas
    End Sub

    ''' <summary>
    ''' The column number can be edited only while the checkbox is ticked.
    ''' </summary>
    Private Sub chkUsarColumna_CheckedChanged(sender As Object, e As EventArgs) Handles chkUsarColumna.CheckedChanged
        num_columnamensajes.Enabled = chkUsarColumna.Checked
    End Sub

    Private Sub chkUsarPlantilla_CheckedChanged(sender As Object, e As EventArgs) Handles chkUsarPlantilla.CheckedChanged
        grp_plantilla.Visible = chkUsarPlantilla.Checked
    End Sub

    Private Sub link_copiarejemplo_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles link_copiarejemplo.LinkClicked
        txtTextoMensaje.Text = txtTextoEjemplo.Text
    End Sub

    Private Sub txtTextoMensaje_TextChanged(sender As Object, e As EventArgs) Handles txtTextoMensaje.TextChanged
        ' Counted as on the templates screen: PYME licences allow 150 characters and others 160.
        If My.Settings.licVersion = "PYME" Then
            ' A PYME message of 40 characters shows 110 here. Past the limit the count goes
            ' negative, for example -5 at 155 characters; the integer becomes the label text
            ' through implicit conversion.
            lbl_caracteresRestantes.Text = 150 - txtTextoMensaje.Text.Length
        Else
            lbl_caracteresRestantes.Text = 160 - txtTextoMensaje.Text.Length
        End If
    End Sub

End Class
