' ds_mensajes' adapters against the SQL Server stand-in, each test on rows it inserts for a user of its own.
Imports SMSengine_cliente
Imports SMSengine_cliente.ds_mensajesTableAdapters

''' <summary>
''' Each test builds its own user with NuevoUsuario and often its own load with NuevaCarga. The
''' counts it asserts therefore cover only rows it inserted. Rows for a second user are added on
''' purpose to prove that the adapter filters by user.
''' </summary>
Public Class DatosMensajesTests

    <Fact>
    Public Sub DashboardDeHoyCuentaLosEstadosDeLaCargaDelUsuario()
        Dim usuario = NuevoUsuario()
        Dim carga = NuevaCarga(usuario)
        NuevoMensaje(usuario, carga, "PENDIENTE", Now)
        NuevoMensaje(usuario, carga, "PENDIENTE", Now)
        ' The nested NuevoMensaje inserts a sent message and returns its id. The UPDATE then sets
        ' that row's result, so this message counts as a sent one with confirmed delivery. The
        ' next line does the same with 'NO ENTREGADO' for the undelivered count.
        Sql("UPDATE messages SET result = 'ENTREGADO' WHERE id = @p0", NuevoMensaje(usuario, carga, "ENVIADO", Now, Now))
        Sql("UPDATE messages SET result = 'NO ENTREGADO' WHERE id = @p0", NuevoMensaje(usuario, carga, "ENVIADO", Now, Now))
        ' This message is scheduled three days back, so it falls outside today's dashboard. Of the
        ' user's five messages, only four are expected.
        NuevoMensaje(usuario, carga, "PENDIENTE", Now.AddDays(-3))
        ' This message has the same load but another user, so the user filter must drop it even
        ' though its idcarga matches.
        NuevoMensaje(NuevoUsuario(), carga, "PENDIENTE", Now)

        Dim tabla As New ds_mensajes.estadoEnviosHoyDataTable()
        Call New estadoEnviosHoyTableAdapter().Fill(tabla, usuario)

        ' There is one load, so there must be exactly one row. Its 4 messages are the two pending
        ' and the two sent ones. Procesados equals Enviados here because nothing else was
        ' processed.
        Dim fila = Assert.Single(tabla.Rows.Cast(Of ds_mensajes.estadoEnviosHoyRow))
        Assert.Equal(carga, fila.Id)
        Assert.Equal(4, fila.TotalSmsCargados)
        Assert.Equal(2, fila.Pendientes)
        Assert.Equal(2, fila.Enviados)
        Assert.Equal(2, fila.Procesados)
        Assert.Equal(1, fila.EntregaConfirmada)
        Assert.Equal(1, fila.SinEntregarConfirmado)
        ' Fecha is text. Its first ten characters are compared with today in dd/MM/yyyy form, so
        ' the column must begin with a day-first date.
        Assert.Equal(Now.ToString("dd/MM/yyyy"), fila.Fecha.Substring(0, 10))
    End Sub

    <Fact>
    Public Sub HistoricoDeCargasPorFechasUnaFilaPorCarga()
        Dim usuario = NuevoUsuario()
        Dim carga = NuevaCarga(usuario)
        NuevoMensaje(usuario, carga, "PENDIENTE", Now)
        NuevoMensaje(usuario, carga, "CANCELADO", Now)
        NuevoMensaje(usuario, carga, "CANCELADO", Now)
        Sql("UPDATE messages SET result = 'NO ENTREGADO' WHERE id = @p0", NuevoMensaje(usuario, carga, "ENVIADO", Now, Now))

        Dim tabla As New ds_mensajes.estadoTodosEnviosDataTable()
        Dim adaptador As New estadoTodosEnviosTableAdapter()
        ' A range from yesterday to tomorrow holds today's four messages. They come back grouped
        ' into a single row for the load, with 2 cancelled and 1 pending.
        adaptador.FillByFechas(tabla, Today.AddDays(-1), Today.AddDays(1), usuario)
        Dim fila = Assert.Single(tabla.Rows.Cast(Of ds_mensajes.estadoTodosEnviosRow))
        Assert.Equal(2, fila.Cancelados)
        Assert.Equal(1, fila.Pendientes)

        ' The same table is reused. The row from the first fill must be gone, so a fill with no
        ' matches leaves the table empty rather than keeping old rows.
        adaptador.FillByFechas(tabla, Today.AddDays(-10), Today.AddDays(-5), usuario)
        Assert.Empty(tabla.Rows)
        ' Fill takes no dates and still returns the load's row. Its one sent message has result
        ' 'NO ENTREGADO', so SinEntregarConfirmado is expected to be 1 and EntregaConfirmada 0.
        adaptador.Fill(tabla, usuario)
        fila = Assert.Single(tabla.Rows.Cast(Of ds_mensajes.estadoTodosEnviosRow))
        Assert.Equal(4, fila.TotalSmsCargados)
        Assert.Equal(0, fila.EntregaConfirmada)
        Assert.Equal(1, fila.SinEntregarConfirmado)
    End Sub

    <Fact>
    Public Sub MensajesEntrantesPorRangoDeFechasIncluyeElUltimoDia()
        ' messagesIn rows are inserted without a user, so the test isolates itself by date
        ' instead. It uses a day about twenty years back, shifted by the tick count modulo 3000.
        Dim dia As Date = Today.AddYears(-20).AddDays(Environment.TickCount Mod 3000)
        Sql("INSERT INTO messagesIn (channel, lastupdated, type, sender, body) VALUES ('SMS', @p0, 'IN', '1100', 'dentro')", dia.AddHours(15))
        Sql("INSERT INTO messagesIn (channel, lastupdated, type, sender, body) VALUES ('SMS', @p0, 'IN', '1100', 'fuera')", dia.AddDays(2))

        Dim tabla As New ds_mensajes.messagesInDataTable()
        ' The range is the single day dia. The 'dentro' row at 15:00 must be included and the one
        ' two days later excluded, so the end date has to cover the whole last day, not only its
        ' midnight.
        Call New messagesInTableAdapter().FillByRangodeFechas(tabla, dia, dia)

        Assert.Equal("dentro", Assert.Single(tabla.Rows.Cast(Of ds_mensajes.messagesInRow)).body)
    End Sub

    <Fact>
    Public Sub LogDeCargaNuevaYActualizada()
        Dim usuario = NuevoUsuario()
        Dim adaptador As New logCargadeDatosTableAdapter()
        ' InsertNuevo's return value is taken as the new row's id. The two asserts show the insert
        ' fills tipo with 'CARGA EXCEL' and sets fecha by itself.
        Dim id As Integer = CInt(adaptador.InsertNuevo())
        Assert.Equal("CARGA EXCEL", Sql("SELECT tipo FROM logCargadeDatos WHERE id = @p0", id))
        Assert.NotNull(Sql("SELECT fecha FROM logCargadeDatos WHERE id = @p0", id))

        ' The asserts below show the argument order: 7 lands in mensajes, the text in comentarios,
        ' then the user, and the id selects the row.
        adaptador.UpdateCarga(7, "Archivo: a.xls", usuario, id)

        Dim tabla As New ds_mensajes.logCargadeDatosDataTable()
        adaptador.FillByRangodeFechas(tabla, Today, Today)
        ' Other tests insert loads on the same day, so the row is picked by id rather than
        ' expected to be alone.
        Dim fila = tabla.Rows.Cast(Of ds_mensajes.logCargadeDatosRow).Single(Function(f) f.id = id)
        Assert.Equal(7, fila.mensajes)
        Assert.Equal(usuario, fila.usuario)
        Assert.Equal("Archivo: a.xls", fila.comentarios)

        adaptador.UpdateFechaReenvio(id)
        Assert.IsType(Of Date)(Sql("SELECT fechaCuotas FROM logCargadeDatos WHERE id = @p0", id))
        ' Only the id is given and all other arguments are Nothing. The next assert expects the
        ' row to be gone, because Sql returns Nothing when no row comes back.
        adaptador.DeleteCarga(id, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Assert.Null(Sql("SELECT id FROM logCargadeDatos WHERE id = @p0", id))
    End Sub

    <Fact>
    Public Sub EnviadosPorFechasSonLosDelUsuarioMasNuevosPrimeroSinLosEliminados()
        Dim usuario = NuevoUsuario()
        ' idcarga 0 keeps these messages outside any load. The sent one is scheduled two days
        ' back, the new one today at 20:00, and one is nine days back, which is outside the range
        ' asked for below.
        Dim viejo = NuevoMensaje(usuario, 0, "ENVIADO", Today.AddDays(-2), Now)
        Dim nuevo = NuevoMensaje(usuario, 0, "PENDIENTE", Today.AddHours(20))
        Dim eliminado = NuevoMensaje(usuario, 0, "PENDIENTE", Today)
        NuevoMensaje(usuario, 0, "PENDIENTE", Today.AddDays(-9))
        NuevoMensaje(NuevoUsuario(), 0, "PENDIENTE", Today)
        ' The eliminated message must drop out of the list while its row stays in the table with
        ' status ELIMINADO, as the last assert checks.
        Call New messagesNuevoTableAdapter().EliminarMensaje(0, 0, eliminado)

        Dim tabla As New ds_mensajes.messages2DataTable()
        Call New messages2TableAdapter().FillByRangodeFechasyUsuario(tabla, Today.AddDays(-3), Today, usuario)

        ' The expected order is nuevo, then viejo, so the newest scheduled comes first. nuevo at
        ' 20:00 today shows that the end date Today covers the whole day.
        Assert.Equal({nuevo, viejo}, tabla.Rows.Cast(Of ds_mensajes.messages2Row).Select(Function(f) f.id).ToArray())
        Assert.Equal("ELIMINADO", Estado(eliminado))
    End Sub

    <Fact>
    Public Sub CancelarSoloUnMensajeQueNoSeEnvio()
        Dim usuario = NuevoUsuario()
        Dim pendiente = NuevoMensaje(usuario, 0, "PENDIENTE", Now)
        Dim enviado = NuevoMensaje(usuario, 0, "ENVIADO", Now, Now)
        Dim adaptador As New messagesNuevoTableAdapter()
        ' filas and codigo receive the procedure's outputs: rows changed and an error code. A
        ' pending message yields 1 and 0. A sent one yields 0 and 1, and its status is left alone.
        Dim filas, codigo As Integer?

        Assert.Equal(1, adaptador.CancelarMensaje(filas, codigo, pendiente))
        Assert.Equal(1, filas)
        Assert.Equal(0, codigo)
        Assert.Equal("CANCELADO", Estado(pendiente))

        Assert.Equal(0, adaptador.CancelarMensaje(filas, codigo, enviado))
        Assert.Equal(0, filas)
        Assert.Equal(1, codigo)
        Assert.Equal("ENVIADO", Estado(enviado))
    End Sub

    <Fact>
    Public Sub EliminarUnMensajeInexistenteDevuelveError()
        Dim filas, codigo As Integer?
        ' The id -5 matches no row, so nothing changes and the code comes back as 1, the same as a
        ' refused cancel.
        Call New messagesNuevoTableAdapter().EliminarMensaje(filas, codigo, -5)
        Assert.Equal(0, filas)
        Assert.Equal(1, codigo)
    End Sub

    <Fact>
    Public Sub ReenviarUnMensajeLoVuelveAPendienteSalvoSiSeEnvio()
        Dim usuario = NuevoUsuario()
        Dim cancelado = NuevoMensaje(usuario, 0, "CANCELADO", Now)
        Dim enviado = NuevoMensaje(usuario, 0, "ENVIADO", Now, Now)
        Dim adaptador As New messagesNuevoTableAdapter()
        Dim consultas As New QueriesTableAdapter()

        adaptador.ReprocesarUnMensaje(cancelado)
        ' Reprocessing puts the cancelled message back to pending. The sent one stays ENVIADO, so
        ' its pending count is 0.
        adaptador.ReprocesarUnMensaje(enviado)

        Assert.Equal(1, consultas.ContarSiMensajeEstaPendiente(cancelado))
        Assert.Equal(0, consultas.ContarSiMensajeEstaPendiente(enviado))
        Assert.Equal("ENVIADO", Estado(enviado))
    End Sub

    <Fact>
    Public Sub NoEnviadosDeUnaCargaSeCuentanReintentanYBorran()
        Dim usuario = NuevoUsuario()
        Dim carga = NuevaCarga(usuario)
        Dim cancelado = NuevoMensaje(usuario, carga, "CANCELADO", Now)
        NuevoMensaje(usuario, carga, "EN COLA", Now)
        Dim enviado = NuevoMensaje(usuario, carga, "ENVIADO", Now, Now)
        Dim adaptador As New messagesNuevoTableAdapter()
        Dim consultas As New QueriesTableAdapter()

        ' CANCELADO and 'EN COLA' count as not sent and ENVIADO does not, so 2 of the three are
        ' counted, requeued and then deleted. Only the sent row is left for the load.
        Assert.Equal(2, consultas.ContarMensajesNoEnviados(carga))
        Assert.Equal(2, adaptador.ReprocesarNoEnviados(carga))
        Assert.Equal("PENDIENTE", Estado(cancelado))

        Assert.Equal(2, adaptador.DeleteNoEnviados(carga))
        Assert.Equal(0, consultas.ContarMensajesNoEnviados(carga))
        Assert.Equal(1, Sql("SELECT COUNT(*) FROM messages WHERE idcarga = @p0", carga))
        Assert.Equal("ENVIADO", Estado(enviado))
    End Sub

    <Fact>
    Public Sub ContadoresDeHoyDelUsuario()
        Dim usuario = NuevoUsuario()
        Dim carga = NuevaCarga(usuario)
        NuevoMensaje(usuario, carga, "PENDIENTE", Now)
        NuevoMensaje(usuario, carga, "ENVIADO", Now, Now)
        NuevoMensaje(usuario, carga, "ENVIADO", Now, Now)
        NuevoMensaje(usuario, carga, "PENDIENTE", Now.AddDays(1))
        Dim consultas As New QueriesTableAdapter()

        ' Four messages exist, but the one scheduled tomorrow is outside today. That gives 3 for
        ' today, 2 of them sent and 1 not sent.
        Assert.Equal(3, consultas.contarMisMensajesdeHoy(usuario))
        Assert.Equal(2, consultas.contarMisMensajesEnviadosHoy(usuario))
        Assert.Equal(1, consultas.contarMisMensajesSinEnviarHoy(usuario))
    End Sub

    <Fact>
    Public Sub NuevoMensajeDeUnaCargaQuedaPendienteParaElUsuario()
        Dim usuario = NuevoUsuario()
        Dim carga = NuevaCarga(usuario)
        ' The arguments are the scheduled date, recipient, body, type, load and user. No status is
        ' passed, yet the row is expected to read PENDIENTE.
        Call New messagesNuevoTableAdapter().InsertMensaje(New Date(2031, 3, 4), "1144", "hola", "EXCEL", carga, usuario)

        Assert.Equal({"PENDIENTE", "1144", "hola", usuario, New Date(2031, 3, 4)},
                     Fila("SELECT status, recepient, body, usuario, scheduled FROM messages WHERE idcarga = @p0", carga))
    End Sub

End Class
