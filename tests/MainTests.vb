' Main's jobs as the program runs them: its start-up and its screens, on rows each test inserts.
Imports SMSengine_cliente

Public Class MainTests

    <Fact>
    Public Sub AlIniciarCreaLosAdaptadoresCargaListasYPlantillasYMuestraLaConexion()
        Dim usuario = NuevoUsuario()
        Sql("INSERT INTO listas (nombre, tipo, idusuario) VALUES ('Mi lista', 'SMS', @p0)", usuario)
        Call New ds_plantillasTableAdapters.QueriesTableAdapter().InsertPlantilla("Hola <columna2>", "Excel", usuario)

        Using dialogos As New Dialogos(), main = NuevaMain(usuario)
            For Each adaptador In {"da_mensajes", "da_mensajesNuevo", "daMensajesIn", "daLogCarga", "daQueries", "qplantillas", "daListasNumeros"}
                Assert.NotNull(Campo(main, adaptador))
            Next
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
        Dim buena As String = SMSengine_cliente.My.MySettings.Default.SMSEngineConnectionString
        Using dialogos As New Dialogos(), main = NuevaMain(NuevoUsuario())
            Try
                dialogos.Entrada = "Data Source=127.0.0.1,1;Initial Catalog=SMSEngine;User ID=sa;Connect Timeout=3"
                Llamar(main, "btnConexion_Click", Nothing, EventArgs.Empty)
                Assert.Equal(dialogos.Entrada, Campo(main, "textConnstring").Text)
                Assert.Equal("Desconectado", Campo(main, "rib_status2").Text)
                Assert.Equal("Desconectado..", Campo(main, "rib_status").Text)

                dialogos.Entrada = buena
                Llamar(main, "btnConexion_Click", Nothing, EventArgs.Empty)
                Assert.Equal("Conectado", Campo(main, "rib_status2").Text)
            Finally
                SMSengine_cliente.My.MySettings.Default.ConnectionString = buena
            End Try
        End Using
    End Sub

End Class
