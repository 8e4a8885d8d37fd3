' The Excel screen's three steps through Main: select a workbook, generate the messages, send them.
' data/clientes.xls and .xlsx hold the same sheet: phone, name, date, a day-first text date, a message.
'   1122334455     Ana    15/01/2030    5-3-2024    Mensaje propio uno
'   +54 (11) 5555  Luis   16/01/2030    15-12-2024  Mensaje propio dos
'   (a blank)      Vacio  17/01/2030    1-1-2025    Mensaje propio tres
'   3344           Malo   no es fecha   2-2-2025    Mensaje propio cuatro
' data/faltantes.xlsx: a row with no date and no message between two whole rows.
'   1122334455  Ana   2030-01-15  Mensaje uno
'   1133445566  Luis
'   1144556677  Eva   2030-01-17  Mensaje tres
Imports SMSengine_cliente

''' <summary>
''' Each test opens a workbook through a Main made as the program makes it. It then drives the
''' private handlers with Llamar and reads the grids and labels that they fill.
''' </summary>
Public Class ExcelTests

    ''' <summary>
    ''' The workbooks are looked up in a data folder beside the test assembly, so they must be
    ''' copied there with the build.
    ''' </summary>
    Private Shared ReadOnly Libro As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ExcelTests).Assembly.Location), "data", "clientes.xlsx")
    Private Shared ReadOnly Faltantes As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ExcelTests).Assembly.Location), "data", "faltantes.xlsx")

    Private Shared Function ConLibro(usuario As String, Optional archivo As String = Nothing) As Main
        Dim main = NuevaMain(usuario)
        Llamar(main, "CargarArchivoExcel", If(archivo, Libro))
        Return main
    End Function

    Private Shared Function Columna(grilla As C1.Win.C1FlexGrid.C1FlexGrid, col As Integer) As String()
        ' Row 0 is the header, so rows start at 1. The first empty cell ends the list, because the
        ' grid holds more rows than messages.
        Return Enumerable.Range(1, grilla.Rows.Count - 1).Select(Function(f) grilla(f, col)).TakeWhile(Function(v) v IsNot Nothing).Select(Function(v) v.ToString()).ToArray()
    End Function

    <Theory>
    <InlineData("clientes.xls")>
    <InlineData("clientes.xlsx")>
    Public Sub SeleccionarLibroMuestraLaHojaYLaVistaPrevia(archivo As String)
        Dim ruta As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ExcelTests).Assembly.Location), "data", archivo)
        ' Dialogos starts its timer before Main is shown, so any dialog opened while loading the
        ' workbook gets answered. The Using disposes main first and the dialog timer last.
        Using dialogos As New Dialogos(), main = ConLibro(NuevoUsuario(), ruta)
            Dim hoja As C1.Win.C1FlexGrid.C1FlexGrid = Campo(main, "_flex_excel")
            ' Five rows are the header row plus the sheet's four data rows. hoja(0, 1) holds the
            ' column letter, and the date cell is read back as a Date, not as text.
            Assert.Equal(5, hoja.Rows.Count)
            Assert.Equal("A", hoja(0, 1))
            Assert.Equal("1122334455", hoja(1, 1))
            Assert.Equal(New Date(2030, 1, 15), hoja(1, 3))
            Assert.Equal("Mensaje propio cuatro", hoja(4, 5))
            Assert.Equal("Columna 2", main.grid_previewExcel(0, 2))
            Assert.Equal("Luis", main.grid_previewExcel(2, 2))
            Assert.True(main.btnGenerarMensajes.Enabled)
            Assert.Equal(ruta, SMSengine_cliente.My.MySettings.Default.archivo)
            ' Loading the workbook, including the row with a blank phone and the text that is not
            ' a date, opens no dialog.
            Assert.Empty(dialogos.Vistos)
        End Using
    End Sub

    <Fact>
    Public Sub GenerarConPlantillaParaEnviarAhoraLimpiaTelefonosYCuentaErrores()
        Using dialogos As New Dialogos(), main = ConLibro(NuevoUsuario())
            main.txtTextoMensaje.Text = "Hola <columna2>, vence <columna4>"
            Llamar(main, "btnGenerarMensajes_Click", Nothing, EventArgs.Empty)

            ' With send-now on, the date column is not read, so the 'no es fecha' row is kept. The
            ' row with a blank phone is the one dropped. '+54 (11) 5555' becomes 54115555 once
            ' every character that is not a digit is removed.
            Assert.Equal({"1122334455", "54115555", "3344"}, Columna(main.grid_mensajesparaenviar, 2))
            ' <columna4> takes the day-first text date, so '5-3-2024' comes out as 05/03/2024.
            ' Each message ends with ' COOPERATIVA'.
            Assert.Equal({"Hola Ana, vence 05/03/2024 COOPERATIVA", "Hola Luis, vence 15/12/2024 COOPERATIVA", "Hola Malo, vence 02/02/2025 COOPERATIVA"},
                         Columna(main.grid_mensajesparaenviar, 3))
            Assert.All(Columna(main.grid_mensajesparaenviar, 1), Sub(fecha) Assert.Equal(Today.ToShortDateString, fecha))
            Assert.Equal(Columna(main.grid_mensajesparaenviar, 3), Columna(main.grid_previewMensajes, 3))
            Assert.Contains("Teléfono Original:+54 (11) 5555 Corregido:54115555", Columna(main.grid_errores, 1)(0))
            ' The test expects two errors, of which only the blank phone row is ignored. The phone
            ' correction is logged but the row is kept.
            Assert.Equal("Se encontraron 2 errores en la carga", main.lblErrores.Text)
            Assert.Equal("Se ignoraron 1 filas con errores", main.lblIgnorados.Text)
            Assert.Equal("Se generaron 3 mensajes para enviar", main.lblCargados.Text)
            Assert.True(main.btnEnviar.Enabled)
            Assert.Equal("Hola <columna2>, vence <columna4>", SMSengine_cliente.My.MySettings.Default.ultimoMensaje)
        End Using
    End Sub

    <Fact>
    Public Sub GenerarConLasFechasDeLaHojaIgnoraLaFechaInvalida()
        Using dialogos As New Dialogos(), main = ConLibro(NuevoUsuario())
            main.chk_enviarahora.Checked = False
            main.txtTextoMensaje.Text = "Hola <columna2>"
            Llamar(main, "btnGenerarMensajes_Click", Nothing, EventArgs.Empty)

            Dim fechas = {New Date(2030, 1, 15).ToShortDateString, New Date(2030, 1, 16).ToShortDateString}
            ' With send-now off, dates come from the sheet. 'no es fecha' is rejected and the
            ' blank phone row is dropped too, so 2 rows are ignored and only Ana's and Luis's
            ' dates remain.
            Assert.Equal(fechas, Columna(main.grid_mensajesparaenviar, 1))
            Assert.Equal(fechas, Columna(main.grid_previewMensajes, 1))
            Assert.Contains("Fecha invalida:no es fecha", String.Join("|", Columna(main.grid_errores, 1)))
            Assert.Equal("Se ignoraron 2 filas con errores", main.lblIgnorados.Text)

            ' A row with no date cell is ignored as an invalid date; the other rows go on.
            Llamar(main, "CargarArchivoExcel", Faltantes)
            Llamar(main, "btnGenerarMensajes_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"1122334455", "1144556677"}, Columna(main.grid_mensajesparaenviar, 2))
            ' The dates come out as the sheet's own '2030-01-15' text, not reformatted.
            Assert.Equal({"2030-01-15", "2030-01-17"}, Columna(main.grid_mensajesparaenviar, 1))
            Assert.Equal("Error en fila:2 - Fecha invalida:", Assert.Single(Columna(main.grid_errores, 1)))
            Assert.Empty(dialogos.Vistos)
        End Using
    End Sub

    <Fact>
    Public Sub GenerarConLaColumnaDelMensaje()
        Using dialogos As New Dialogos(), main = ConLibro(NuevoUsuario())
            main.txtTextoMensaje.Text = ""
            main.chkUsarColumna.Checked = True
            main.num_columnamensajes.Value = 5
            Llamar(main, "btnGenerarMensajes_Click", Nothing, EventArgs.Empty)

            ' The empty template is accepted here because the message comes from column 5 of each
            ' row. Three messages result, as in the template case.
            Assert.Equal("Mensaje propio uno COOPERATIVA", Columna(main.grid_mensajesparaenviar, 3)(0))
            Assert.Equal(3, Columna(main.grid_mensajesparaenviar, 3).Length)

            ' A missing message cell gives that row an empty text, and the other rows keep theirs.
            Llamar(main, "CargarArchivoExcel", Faltantes)
            main.num_columnamensajes.Value = 4
            Llamar(main, "btnGenerarMensajes_Click", Nothing, EventArgs.Empty)
            ' The second row has no message cell, so its text is just the suffix with its leading
            ' space.
            Assert.Equal({"Mensaje uno COOPERATIVA", " COOPERATIVA", "Mensaje tres COOPERATIVA"}, Columna(main.grid_mensajesparaenviar, 3))
            Assert.Empty(dialogos.Vistos)
        End Using
    End Sub

    <Fact>
    Public Sub TextoLargoSeRecortaAlLimite()
        Using dialogos As New Dialogos(), main = ConLibro(NuevoUsuario())
            main.txtTextoMensaje.Text = New String("x"c, 150) & " <columna2>"
            Llamar(main, "btnGenerarMensajes_Click", Nothing, EventArgs.Empty)

            Dim mensaje As String = Columna(main.grid_mensajesparaenviar, 3)(0)
            ' 150 x's plus ' Ana' make 154 characters. Adding ' COOPERATIVA' (12) gives 166, which
            ' is cut back to 160, so only ' COOPE' of the suffix survives.
            Assert.Equal(160, mensaje.Length)
            Assert.Equal(New String("x"c, 150) & " Ana COOPE", mensaje)
            Assert.Contains("Texto demasiado largo", String.Join("|", Columna(main.grid_errores, 1)))
        End Using
    End Sub

    <Fact>
    Public Sub PlantillaVaciaSeRechaza()
        Using dialogos As New Dialogos(), main = ConLibro(NuevoUsuario())
            main.txtTextoMensaje.Text = ""
            Llamar(main, "btnGenerarMensajes_Click", Nothing, EventArgs.Empty)

            ' An empty template with no message column is refused through a dialog. Nothing is
            ' generated and sending stays disabled.
            Assert.Contains("Escriba un texto para generar", dialogos.ToString())
            Assert.False(main.btnEnviar.Enabled)
            Assert.Empty(Columna(main.grid_mensajesparaenviar, 3))
        End Using
    End Sub

    <Fact>
    Public Sub CambiarLaFechaDeTodosLosMensajes()
        Using dialogos As New Dialogos(), main = ConLibro(NuevoUsuario())
            main.txtTextoMensaje.Text = "Hola <columna2>"
            Llamar(main, "btnGenerarMensajes_Click", Nothing, EventArgs.Empty)
            main.date_cambiarfecha.Value = Today.AddDays(3)
            Llamar(main, "btn_cambiarfecha_Click", Nothing, EventArgs.Empty)

            ' The expected dates use Date.ToString, time included, unlike the ToShortDateString of
            ' the other tests, so the new date is written in that longer form.
            Assert.Equal(Enumerable.Repeat(Today.AddDays(3).ToString(), 3), Columna(main.grid_mensajesparaenviar, 1))
            Assert.Empty(dialogos.Vistos)
        End Using
    End Sub

    <Fact>
    Public Sub EnviarRegistraLaCargaYSusMensajesPendientesDelUsuario()
        Dim usuario = NuevoUsuario()
        Using dialogos As New Dialogos(), main = ConLibro(usuario)
            main.chk_enviarahora.Checked = False
            main.txtTextoMensaje.Text = "Hola <columna2>"
            Llamar(main, "btnGenerarMensajes_Click", Nothing, EventArgs.Empty)
            Llamar(main, "btnEnviar_Click", Nothing, EventArgs.Empty)

            Dim carga = Fila("SELECT id, mensajes, comentarios, tipo FROM logCargadeDatos WHERE usuario = @p0", usuario)
            ' Skip(1) drops the generated id. Only Ana's and Luis's rows have valid sheet dates,
            ' so 2 messages are registered, and the comment names the workbook's full path.
            Assert.Equal({2, "Archivo: " & Libro, "CARGA EXCEL"}, carga.Skip(1).ToArray())
            ' Ordered by id, the first message is Ana's, scheduled on her sheet date and left
            ' PENDIENTE for the user.
            Assert.Equal({"PENDIENTE", "1122334455", "Hola Ana COOPERATIVA", New Date(2030, 1, 15)},
                         Fila("SELECT status, recepient, body, scheduled FROM messages WHERE idcarga = @p0 ORDER BY id", carga(0)))
            Assert.Equal(2, Sql("SELECT COUNT(*) FROM messages WHERE idcarga = @p0 AND usuario = @p1 AND status = 'PENDIENTE'", carga(0), usuario))
            Assert.Contains("Se registraron 2 mensajes", dialogos.ToString())
            ' After registering, the handler moves to the tab of sent messages.
            Assert.Same(main.tabMensajesEnviados, main.tabCont.SelectedTab)
        End Using
    End Sub

    <Fact>
    Public Sub LibroDeNumerosSeLeeConExcel()
        Dim salida As New IO.StringWriter()
        Dim anterior As IO.TextWriter = Console.Out
        Using dialogos As New Dialogos(), main = NuevaMain(NuevoUsuario())
            ' cargarNumeros writes the sheet to the console. The output is captured here and
            ' restored in Finally, so later tests write to the real console even if the call
            ' throws.
            Console.SetOut(salida)
            Try
                Llamar(main, "cargarNumeros", Libro)
            Finally
                Console.SetOut(anterior)
            End Try
        End Using
        Dim lineas As String() = salida.ToString().Split({Environment.NewLine}, StringSplitOptions.None)
        Assert.Equal("Dimension 0: 4", lineas(1))
        Assert.Equal("Dimension 1: 5", lineas(2))
        Assert.StartsWith("1122334455 Ana ", lineas(3))
        Assert.Equal("3344 Malo no es fecha 2-2-2025 Mensaje propio cuatro ", lineas(6))
    End Sub

End Class
