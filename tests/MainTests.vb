' Main's jobs as the program runs them: its start-up and its screens, on rows each test inserts.
Imports SMSengine_cliente

''' <summary>
''' The assembly turns off xUnit parallelization, so these tests run one at a time. That matters
''' because each one writes MySettings.Default, for example idusuario through NuevaMain.
''' </summary>
Public Class MainTests

    <Fact>
    Public Sub AlIniciarCreaLosAdaptadoresCargaListasYPlantillasYMuestraLaConexion()
        Dim usuario = NuevoUsuario()
        Sql("INSERT INTO listas (nombre, tipo, idusuario) VALUES ('Mi lista', 'SMS', @p0)", usuario)
        ' A list and a template are inserted before Main exists, so what the asserts find must
        ' have been loaded by its start-up.
        Call New ds_plantillasTableAdapters.QueriesTableAdapter().InsertPlantilla("Hola <columna2>", "Excel", usuario)

        Using dialogos As New Dialogos(), main = NuevaMain(usuario)
            For Each adaptador In {"da_mensajes", "da_mensajesNuevo", "daMensajesIn", "daLogCarga", "daQueries", "qplantillas", "daListasNumeros"}
                Assert.NotNull(Campo(main, adaptador))
            Next
            ' Campo returns Object, so the dataset's tables are reached by late binding. The same
            ' template is expected in three tables: misPlantillas, plantillas and
            ' Ds_configuracion.plantillas.
            Assert.Equal("Mi lista", Campo(main, "ds_plantillas").listas.Rows(0)("nombre"))
            Assert.Equal("Hola <columna2>", Campo(main, "ds_plantillas").misPlantillas.Rows(0)("texto"))
            Assert.Equal("Hola <columna2>", Campo(main, "ds_plantillas").plantillas.Rows(0)("texto"))
            Assert.Equal("Hola <columna2>", main.Ds_configuracion.plantillas.Rows(0)("texto"))
            Assert.Equal("Conectado", Campo(main, "rib_status2").Text)
            Assert.Equal(SMSengine_cliente.My.MySettings.Default.SMSEngineConnectionString, Campo(main, "textConnstring").Text)
            Assert.Empty(dialogos.Vistos)
        End Using
    End Sub

    <Fact>
    Public Sub ConexionConfiguradaQueFallaYLaQueFunciona()
        ' The working string is kept so the second step can restore the connection. Finally writes
        ' it back to the setting named ConnectionString even if an assert fails.
        Dim buena As String = SMSengine_cliente.My.MySettings.Default.SMSEngineConnectionString
        Using dialogos As New Dialogos(), main = NuevaMain(NuevoUsuario())
            Try
                ' Dialogos types this into the input dialog and clicks OK. Port 1 on the local
                ' machine with a 3-second timeout makes the connection fail within seconds.
                dialogos.Entrada = "Data Source=127.0.0.1,1;Initial Catalog=SMSEngine;User ID=sa;Connect Timeout=3"
                Llamar(main, "btnConexion_Click", Nothing, EventArgs.Empty)
                Assert.Equal(dialogos.Entrada, Campo(main, "textConnstring").Text)
                Assert.Equal("Desconectado", Campo(main, "rib_status2").Text)
                Assert.Equal("Desconectado..", Campo(main, "rib_status").Text)
                ' The string is kept in the program's .exe.config for the next start.
                Dim config = Configuration.ConfigurationManager.OpenExeConfiguration(GetType(SMSengine_cliente.Main).Assembly.Location)
                Assert.Equal(dialogos.Entrada, config.ConnectionStrings.ConnectionStrings("SMSengine_cliente.My.MySettings.SMSEngineConnectionString").ConnectionString)

                ' Entering the working string again must reconnect and show Conectado.
                dialogos.Entrada = buena
                Llamar(main, "btnConexion_Click", Nothing, EventArgs.Empty)
                Assert.Equal("Conectado", Campo(main, "rib_status2").Text)
            Finally
                SMSengine_cliente.My.MySettings.Default.ConnectionString = buena
            End Try
        End Using
    End Sub

    ''' <summary>Makes the row of the item with that id the grid's current row, as a click does.</summary>
    Private Shared Sub Elegir(grilla As DataGridView, id As Integer)
        ' Each grid row is matched on the bound DataRowView's id. The current cell is the first
        ' visible one, because a DataGridView refuses a hidden cell as the current cell.
        Dim fila As DataGridViewRow = grilla.Rows.Cast(Of DataGridViewRow).First(Function(f) CInt(CType(f.DataBoundItem, DataRowView)("id")) = id)
        grilla.CurrentCell = fila.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
    End Sub

    <Fact>
    Public Sub DashboardMuestraLosContadoresDeHoyYLosEnviosPorHora()
        Dim usuario = NuevoUsuario()
        Dim carga = NuevaCarga(usuario)
        ' The user's two messages for today give the counters 2 in all, 1 sent and 1 not sent.
        NuevoMensaje(usuario, carga, "PENDIENTE", Now)
        NuevoMensaje(usuario, carga, "ENVIADO", Now, Now)
        ' Envios por hora counts every user's messages: these are sent on a day of their own.
        Dim dia As Date = Today.AddYears(-20).AddDays(Environment.TickCount Mod 3000)
        Dim otro = NuevoUsuario()
        ' Sent at 9:00, 9:30 and 14:00, these give hour 9 a count of 2 and hour 14 a count of 1.
        For Each enviado In {dia.AddHours(9), dia.AddHours(9.5), dia.AddHours(14)}
            NuevoMensaje(otro, 0, "ENVIADO", dia, enviado)
        Next
        NuevoMensaje(otro, 0, "PENDIENTE", dia)
        Using dialogos As New Dialogos(), main = NuevaMain(usuario)
            Llamar(main, "btnActualizarDashboard_Click", Nothing, EventArgs.Empty)

            Assert.Equal("2", main.txtContarTodosMisSmsHoy.Text)
            Assert.Equal("1", main.contarMisEnviadosHoy.Text)
            Assert.Equal("1", main.contarMisSinEnviar.Text)
            Assert.Equal(carga, main.Ds_mensajes.estadoEnviosHoy.Rows(0)("Id"))
            Assert.Equal(2, Assert.Single(main.Ds_mensajes.estadoTodosEnvios.Rows.Cast(Of ds_mensajes.estadoTodosEnviosRow)).TotalSmsCargados)
            ' A message not yet sent would show as a row without fecha.
            Dim porHora = main.Ds_mensajes.vEnviosxHora.Where(Function(f) f.IsfechaNull OrElse f.fecha = dia).Select(Function(f) f("hora") & ": " & f("mensajes"))
            ' The strings are sorted as text, so '14: 1' comes before '9: 2'. The pending message
            ' on the same day must add no row.
            Assert.Equal({"14: 1", "9: 2"}, porHora.OrderBy(Function(t) t))
            ' The refresh also switches to the dashboard tab.
            Assert.Same(main.tabDashboardEnvios, main.tabCont.SelectedTab)
            Assert.Empty(dialogos.Vistos)
        End Using
    End Sub

    <Fact>
    Public Sub EnviadosPorFechasConCancelarReenviarEliminarYCancelarPorId()
        Dim usuario = NuevoUsuario()
        Dim uno = NuevoMensaje(usuario, 0, "PENDIENTE", Now)
        Dim dos = NuevoMensaje(usuario, 0, "PENDIENTE", Now)
        Dim enviado = NuevoMensaje(usuario, 0, "ENVIADO", Now, Now)
        ' Five days back is outside the range set below, so the grid shows the other three
        ' messages.
        NuevoMensaje(usuario, 0, "PENDIENTE", Now.AddDays(-5))
        Using dialogos As New Dialogos(), main = NuevaMain(usuario)
            ' With no current row, resending does nothing.
            Llamar(main, "ReenviarMensajeToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            Assert.Empty(dialogos.Vistos)
            main.dateDesde.Value = Today.AddDays(-1)
            main.dateHasta.Value = Today
            Llamar(main, "butActualizar_Click", Nothing, EventArgs.Empty)
            Assert.Equal(3, main.gridEnviando.Rows.Count)

            Elegir(main.gridEnviando, uno)
            ' Dialogos.ToString holds every dialog seen so far, so each Contains checks that this
            ' message appeared at some point in the test.
            Llamar(main, "CancelarMensajeToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            Assert.Equal("CANCELADO", Estado(uno))
            Assert.Contains("se marcó como CANCELADO", dialogos.ToString())

            Elegir(main.gridEnviando, uno)
            Llamar(main, "ReenviarMensajeToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            Assert.Equal("PENDIENTE", Estado(uno))

            Elegir(main.gridEnviando, enviado)
            Llamar(main, "ReenviarMensajeToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            Assert.Contains("ya ha sido enviado", dialogos.ToString())

            Elegir(main.gridEnviando, enviado)
            ' Cancelling a sent message fails. The dialog shows code 1 and the status stays
            ' ENVIADO.
            Llamar(main, "CancelarMensajeToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            Assert.Equal("ENVIADO", Estado(enviado))
            Assert.Contains("Error al cancelar mensaje. Erro #1", dialogos.ToString())

            Elegir(main.gridEnviando, dos)
            Llamar(main, "EliminarMensajeToolStripMenuItem_Click", Nothing, EventArgs.Empty)
            Assert.Equal("ELIMINADO", Estado(dos))
            ' The eliminated message drops out, so the grid is reloaded to two rows.
            Assert.Equal(2, main.gridEnviando.Rows.Count)

            main.enviandoIdMensaje.Value = uno
            ' Cancelling by id uses the number in enviandoIdMensaje rather than the grid's current
            ' row. uno is pending again after the resend above.
            Llamar(main, "EnviandoBtnCancelar_Click", Nothing, EventArgs.Empty)
            Assert.Equal("CANCELADO", Estado(uno))
            Assert.Contains("MENSAJE CANCELADO CORRECTAMENTE", dialogos.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub MensajesEntrantesPorFechas()
        ' messagesIn rows have no user, so this test, too, isolates its row by picking a day of
        ' its own far in the past.
        Dim dia As Date = Today.AddYears(-30).AddDays(Environment.TickCount Mod 3000)
        Sql("INSERT INTO messagesIn (channel, lastupdated, type, sender, body) VALUES ('SMS', @p0, 'IN', '1199', 'respuesta')", dia.AddHours(9))
        Using dialogos As New Dialogos(), main = NuevaMain(NuevoUsuario())
            main.dateDesde2.Value = dia
            main.dateHasta2.Value = dia
            Llamar(main, "butActualizar2_Click", Nothing, EventArgs.Empty)

            Assert.Equal("respuesta", Assert.Single(main.Ds_mensajes.messagesIn.Rows.Cast(Of DataRow))("body"))
            Assert.Equal(1, main.gridMessagesIn.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub HistoricoDeCargasConReintentoYBorradoDeLosNoEnviados()
        Dim usuario = NuevoUsuario()
        Dim carga = NuevaCarga(usuario)
        Dim cancelado = NuevoMensaje(usuario, carga, "CANCELADO", Now)
        Dim enviado = NuevoMensaje(usuario, carga, "ENVIADO", Now, Now)
        Using dialogos As New Dialogos(), main = NuevaMain(usuario)
            main.dateDesde3.Value = Today
            ' The range runs from today to tomorrow and holds the load made above, which should be
            ' the grid's only row. The grid's context menu is MenuCargados.
            main.dateHasta3.Value = Today.AddDays(1)
            Llamar(main, "butActualizar21_Click", Nothing, EventArgs.Empty)
            Assert.Equal(1, main.gridCargados.Rows.Count)
            Assert.Contains(main.Ds_mensajes.logCargadeDatos.Rows.Cast(Of DataRow), Function(f) CInt(f("id")) = carga)
            Assert.Same(main.MenuCargados, main.gridCargados.ContextMenuStrip)

            Elegir(main.gridCargados, carga)
            ' Requeuing puts the cancelled message back to PENDIENTE; the sent one is not counted,
            ' so 1 message is processed.
            Llamar(main, "menuReenviarCola_Click", Nothing, EventArgs.Empty)
            Assert.Equal("PENDIENTE", Estado(cancelado))
            Assert.Contains("Se procesaron 1 mensajes.", dialogos.ToString())

            Elegir(main.gridCargados, carga)
            ' Deletion takes the not-sent messages, which now include the requeued PENDIENTE one.
            ' Estado returns Nothing for it because its row is gone, while the sent row remains.
            Llamar(main, "mnuEliminarCarga_Click", Nothing, EventArgs.Empty)
            Assert.Null(Estado(cancelado))
            Assert.Equal("ENVIADO", Estado(enviado))
            Assert.Contains("Se eliminaron 1 mensajes.", dialogos.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub PantallaDePlantillasGuardaBuscaYMuestraTodas()
        Dim usuario = NuevoUsuario()
        Using dialogos As New Dialogos(), main = NuevaMain(usuario)
            main.PlantillasBindingSourceConfig.AddNew()
            main.TextoTextBox.Text = "Su turno es mañana"
            ' 'Su turno es mañana' has 18 characters, and the counter shows 150 - 18 = 132.
            Assert.Equal("132", main.lblcaracteresGestPlantillas.Text)
            Llamar(main, "btnGuardarPlantillas_Click", Nothing, EventArgs.Empty)
            main.PlantillasBindingSourceConfig.AddNew()
            main.TextoTextBox.Text = "Gracias por su pago"
            Llamar(main, "btnGuardarPlantillas_Click", Nothing, EventArgs.Empty)
            Assert.Equal(2, main.Ds_configuracion.plantillas.Rows.Count)
            ' The saved row carries the user made for this Main.
            Assert.Equal(usuario, Sql("SELECT idusuario FROM plantillas WHERE texto = 'Su turno es mañana'"))

            Campo(main, "txtBuscarPlantilla").Text = "pago"
            Llamar(main, "btnBuscarPlantillas_Click", Nothing, EventArgs.Empty)
            Assert.Equal("Gracias por su pago", Assert.Single(main.Ds_configuracion.plantillas.Rows.Cast(Of DataRow))("texto"))

            Llamar(main, "btnMostrarTodasPlantillas_Click", Nothing, EventArgs.Empty)
            Assert.Equal(2, main.Ds_configuracion.plantillas.Rows.Count)
            Assert.Empty(dialogos.Vistos)
        End Using
    End Sub

    <Fact>
    Public Sub PantallaDeListasNumerosVaciarYQuitarDuplicados()
        Dim usuario = NuevoUsuario()
        Sql("INSERT INTO listas (nombre, tipo, idusuario) VALUES ('A', 'SMS', @p0)", usuario)
        Dim lista = CInt(Sql("INSERT INTO listas (nombre, tipo, idusuario) VALUES ('B', 'SMS', @p0); SELECT SCOPE_IDENTITY()", usuario))
        For Each telefono In {"300", "300", "301"}
            Sql("INSERT INTO lista_numeros (idlista, telefono) VALUES (@p0, @p1)", lista, telefono)
        Next
        Using dialogos As New Dialogos(), main = NuevaMain(usuario)
            ' The lists are 'A' then 'B', so position 1 selects 'B' with its three numbers.
            main.ListasBindingSource.Position = 1

            Assert.Equal("Total Numeros: 3", main.lblContNumeros.Text)
            ' The numbers were inserted without fecha, yet the last load shows today.
            Assert.StartsWith("Ultima Carga: " & Today.ToShortDateString, main.lblUltimaCarga.Text)

            ' Removing duplicates leaves one '300' and the '301'. Emptying the list then leaves no
            ' numbers in the bound table.
            Llamar(main, "btnEliminarDuplicados_Click", Nothing, EventArgs.Empty)
            Assert.Equal(2, Campo(main, "ds_plantillas").lista_numeros.Rows.Count)
            Llamar(main, "btnVaciarLista_Click", Nothing, EventArgs.Empty)
            Assert.Empty(Campo(main, "ds_plantillas").lista_numeros.Rows)
        End Using
        ' A user with no lists: both buttons leave, with no list to change.
        Using dialogos As New Dialogos(), main = NuevaMain(NuevoUsuario())
            Llamar(main, "btnEliminarDuplicados_Click", Nothing, EventArgs.Empty)
            Llamar(main, "btnVaciarLista_Click", Nothing, EventArgs.Empty)
            Assert.Empty(dialogos.Vistos)
        End Using
    End Sub

    <Fact>
    Public Sub TextoDelMensajeGuardadoComoPlantillaSeEligeEnLaLista()
        Dim usuario = NuevoUsuario()
        Using dialogos As New Dialogos(), main = NuevaMain(usuario)
            main.txtTextoMensaje.Text = "Hola <columna2>, le recordamos su cuota"
            ' The message text is saved as a template of type 'Excel' and appears at once in both
            ' template tables.
            Llamar(main, "guardarPlantilla_LinkClicked", Nothing, Nothing)
            Assert.Equal(1, Campo(main, "ds_plantillas").misPlantillas.Rows.Count)
            Assert.Equal(1, main.Ds_configuracion.plantillas.Rows.Count)
            Assert.Equal("Excel", Sql("SELECT tipo FROM plantillas WHERE idusuario = @p0", usuario))

            main.txtTextoMensaje.Text = ""
            main.listPlantillas.SelectedIndex = 0
            ' The first committed selection leaves the box empty, and only the second call copies
            ' the template into it.
            Llamar(main, "listPlantillas_SelectionChangeCommitted", Nothing, EventArgs.Empty)
            Assert.Equal("", main.txtTextoMensaje.Text)
            Llamar(main, "listPlantillas_SelectionChangeCommitted", Nothing, EventArgs.Empty)
            Assert.Equal("Hola <columna2>, le recordamos su cuota", main.txtTextoMensaje.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EntradasDelTextoDelMensaje()
        Using dialogos As New Dialogos(), main = NuevaMain(NuevoUsuario())
            Llamar(main, "tabMenuImpExcel_Select", Nothing, EventArgs.Empty)
            main.C1DockingTab2.SelectedTab = main.tab_plantilladelmensaje
            main.txtTextoMensaje.Text = New String("x"c, 20)
            ' 20 characters leave 130, that is 150 - 20.
            Assert.Equal("130", main.lbl_caracteresRestantes.Text)

            main.chkUsarPlantilla.Checked = True
            Assert.True(main.grp_plantilla.Visible)
            ' Copying the example makes the message text equal to the example box.
            Llamar(main, "link_copiarejemplo_LinkClicked", Nothing, Nothing)
            Assert.Equal(main.txtTextoEjemplo.Text, main.txtTextoMensaje.Text)

            main.chkUsarColumna.Checked = True
            Assert.True(main.num_columnamensajes.Enabled)
            main.chk_enviarahora.Checked = False
            ' Using a message column enables its number box. Turning send-now off enables the date
            ' column's number box.
            Assert.True(main.num_columnaFechas.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LosErroresQuedanEnElLog()
        ' The log sits under the user's application data folder, in the folder named by the logs
        ' setting.
        Dim archivo As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), SMSengine_cliente.My.MySettings.Default.logs, "errores.log")
        Using dialogos As New Dialogos(), main = NuevaMain(NuevoUsuario())
            ' The user id is set to "0" after Main is made, so the dashboard refresh fails with
            ' 'Usuario no identificado'. That error is expected as the log's last line, which
            ' begins with today's date in yyyy-MM-dd form.
            SMSengine_cliente.My.MySettings.Default.idusuario = "0"
            Llamar(main, "ActualizarDashboard")
        End Using
        Assert.EndsWith(" Error en actualizar dashboard: Usuario no identificado", IO.File.ReadAllLines(archivo).Last())
        Assert.StartsWith(Now.ToString("yyyy-MM-dd"), IO.File.ReadAllLines(archivo).Last())
    End Sub

    <Fact>
    Public Sub LosAjustesGuardadosConservanSusValores()
        Dim ajustes = SMSengine_cliente.My.MySettings.Default
        ajustes.archivo = "ultimo.xls"
        ' Save and Reload make a round trip through the stored settings. limiteTextoMensaje is
        ' held as the string '160', not as a number.
        ajustes.Save()
        ajustes.Reload()
        Assert.Equal("ultimo.xls", ajustes.archivo)
        Assert.Equal("PYME", ajustes.licVersion)
        Assert.Equal("160", ajustes.limiteTextoMensaje)
    End Sub

End Class
