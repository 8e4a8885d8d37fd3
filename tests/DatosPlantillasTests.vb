' ds_plantillas' and ds_configuracion's adapters against the SQL Server stand-in, on rows each test inserts.
Imports SMSengine_cliente

''' <summary>
''' These tests give each template and list to a fresh user, so the fills filtered by user see only
''' the rows inserted here.
''' </summary>
Public Class DatosPlantillasTests

    ''' <summary>
    ''' The helper reads the texto column in row order, so the asserts below also check the order
    ''' that each query returns.
    ''' </summary>
    Private Shared Function Textos(tabla As DataTable) As String()
        Return tabla.Rows.Cast(Of DataRow).Select(Function(f) CStr(f("texto"))).ToArray()
    End Function

    <Fact>
    Public Sub PantallaDePlantillasGuardaBorraYBusca()
        Dim usuario = NuevoUsuario()
        Dim datos As New ds_configuracion()
        Dim adaptador As New ds_configuracionTableAdapters.plantillasTableAdapter()
        ' The manager is given only the plantillas adapter. UpdateAll writes every pending change
        ' in the dataset and returns how many rows it changed.
        Dim gestor As New ds_configuracionTableAdapters.TableAdapterManager() With {.plantillasTableAdapter = adaptador}

        Dim primera = datos.plantillas.NewRow()
        primera("texto") = "Hola <columna1>"
        primera("fecha") = Now
        primera("idusuario") = usuario
        datos.plantillas.Rows.Add(primera)
        Dim segunda = datos.plantillas.NewRow()
        segunda("texto") = "Vence su cuota"
        segunda("idusuario") = usuario
        datos.plantillas.Rows.Add(segunda)
        Assert.Equal(2, gestor.UpdateAll(datos))
        ' After the two inserts the new row holds a positive id, so the insert brings the
        ' database's identity back into the DataRow.
        Assert.True(CInt(primera("id")) > 0)

        primera("texto") = "Hola de nuevo"
        segunda.Delete()
        ' One modified row plus one deleted row make the 2 changes.
        Assert.Equal(2, gestor.UpdateAll(datos))

        adaptador.FillByidusuario(datos.plantillas, usuario)
        Assert.Equal({"Hola de nuevo"}, Textos(datos.plantillas))
        adaptador.FillByBuscar(datos.plantillas, "de nu", usuario)
        Assert.Equal({"Hola de nuevo"}, Textos(datos.plantillas))
        ' 'cuota' was only in the deleted template. The search therefore returns nothing and
        ' clears what the earlier search left.
        adaptador.FillByBuscar(datos.plantillas, "cuota", usuario)
        Assert.Empty(datos.plantillas.Rows)
    End Sub

    <Fact>
    Public Sub PlantillaInsertadaSeVeEnMisPlantillasYEnLasDeExcel()
        Dim usuario = NuevoUsuario()
        Dim consultas As New ds_plantillasTableAdapters.QueriesTableAdapter()
        ' The arguments are the text, the type and the user. The third template belongs to another
        ' user and must not appear in this user's fills.
        consultas.InsertPlantilla("Desde excel", "Excel", usuario)
        consultas.InsertPlantilla("Desde listas", "Lista", usuario)
        consultas.InsertPlantilla("De otro", "Excel", NuevoUsuario())
        Dim datos As New ds_plantillas()

        Call New ds_plantillasTableAdapters.misPlantillasTableAdapter().Fill(datos.misPlantillas, usuario)
        ' Both of the user's templates come back, the later insert first.
        Assert.Equal({"Desde listas", "Desde excel"}, Textos(datos.misPlantillas))

        Dim plantillas As New ds_plantillasTableAdapters.plantillasTableAdapter()
        ' Only the 'Excel' template of this user is returned. Its fecha, not passed to
        ' InsertPlantilla, is expected to be today.
        plantillas.FillByTraerPlantillasExcel(datos.plantillas, usuario)
        Assert.Equal({"Desde excel"}, Textos(datos.plantillas))
        Assert.Equal(Today, CDate(datos.plantillas.Rows(0)("fecha")).Date)
        plantillas.FillByIdusuario(datos.plantillas, usuario)
        Assert.Equal(2, datos.plantillas.Rows.Count)
    End Sub

    <Fact>
    Public Sub NumerosDeUnaListaSinDuplicadosVaciaYUltimaCarga()
        Dim usuario = NuevoUsuario()
        ' Two lists for one user. The first gets '111' three times and '222' once. The second gets
        ' a single number with a fixed fecha, to check FechaUltimaCarga and that changes to the
        ' first list leave it alone.
        Dim lista = CInt(Sql("INSERT INTO listas (nombre, tipo, idusuario) VALUES ('Clientes', 'SMS', @p0); SELECT SCOPE_IDENTITY()", usuario))
        Dim otra = CInt(Sql("INSERT INTO listas (nombre, tipo, idusuario) VALUES ('Otra', 'SMS', @p0); SELECT SCOPE_IDENTITY()", usuario))
        For Each telefono In {"111", "222", "111", "111"}
            Sql("INSERT INTO lista_numeros (idlista, telefono) VALUES (@p0, @p1)", lista, telefono)
        Next
        Sql("INSERT INTO lista_numeros (idlista, telefono, fecha) VALUES (@p0, '111', @p1)", otra, New Date(2020, 5, 6, 7, 8, 9))
        Dim datos As New ds_plantillas()
        Dim numeros As New ds_plantillasTableAdapters.lista_numerosTableAdapter()

        Call New ds_plantillasTableAdapters.listasTableAdapter().FillByIdusuario(datos.listas, usuario)
        Assert.Equal(2, datos.listas.Rows.Count)
        ' FechaUltimaCarga returns a nullable date. For the list with a single dated number it is
        ' that number's fecha.
        Assert.Equal(New Date(2020, 5, 6, 7, 8, 9), numeros.FechaUltimaCarga(otra).Value)

        numeros.EliminarDuplicados(lista)
        numeros.FillByidlista(datos.lista_numeros, lista)
        ' After removing duplicates, one '111' and the '222' remain, in that order.
        Assert.Equal({"111", "222"}, datos.lista_numeros.Rows.Cast(Of DataRow).Select(Function(f) CStr(f("telefono"))).ToArray())

        numeros.VaciarLista(lista)
        numeros.FillByidlista(datos.lista_numeros, lista)
        Assert.Empty(datos.lista_numeros.Rows)
        ' With the list emptied there is no date to return, so FechaUltimaCarga gives Nothing. The
        ' other list keeps its single number.
        Assert.Null(numeros.FechaUltimaCarga(lista))
        Assert.Equal(1, Sql("SELECT COUNT(*) FROM lista_numeros WHERE idlista = @p0", otra))
    End Sub

End Class
