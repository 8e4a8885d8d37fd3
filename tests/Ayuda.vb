' Test helpers: rows in the SQL Server stand-in's database, a Main made as the program makes it, and
' the answers to the dialogs that Main shows.
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Ayuda

    Private ultimoUsuario As Integer = (Environment.TickCount And &HFFFFF) * 100

    ''' <summary>A user id of its own for each test, so that tests see only their own rows.</summary>
    Public Function NuevoUsuario() As String
        Return Interlocked.Increment(ultimoUsuario).ToString()
    End Function

    ''' <summary>Runs SQL against the stand-in with @p0, @p1... and returns the first row.</summary>
    Public Function Fila(texto As String, ParamArray valores() As Object) As Object()
        Using conexion As New SqlConnection(SMSengine_cliente.My.MySettings.Default.SMSEngineConnectionString)
            conexion.Open()
            Using comando As New SqlCommand(texto, conexion)
                For i As Integer = 0 To valores.Length - 1
                    comando.Parameters.AddWithValue("@p" & i, If(valores(i), DBNull.Value))
                Next
                Using lector = comando.ExecuteReader()
                    Do
                        If lector.FieldCount > 0 AndAlso lector.Read() Then
                            Dim valoresFila(lector.FieldCount - 1) As Object
                            lector.GetValues(valoresFila)
                            Return valoresFila
                        End If
                    Loop While lector.NextResult()
                    Return Nothing
                End Using
            End Using
        End Using
    End Function

    ''' <summary>The first value of the first row.</summary>
    Public Function Sql(texto As String, ParamArray valores() As Object) As Object
        Dim valoresFila As Object() = Fila(texto, valores)
        Return If(valoresFila Is Nothing, Nothing, valoresFila(0))
    End Function

    ''' <summary>Inserts a message and returns its id.</summary>
    Public Function NuevoMensaje(usuario As String, idcarga As Integer, estado As String, programado As Date, Optional enviado As Object = Nothing) As Integer
        Return CInt(Sql("INSERT INTO messages (status, scheduled, sent, recepient, body, type, idcarga, usuario) VALUES (@p0, @p1, @p2, '1155550000', 'prueba', 'EXCEL', @p3, @p4); SELECT SCOPE_IDENTITY()",
                        estado, programado, enviado, idcarga, usuario))
    End Function

    Public Function NuevaCarga(usuario As String) As Integer
        Return CInt(Sql("INSERT INTO logCargadeDatos (tipo, mensajes, comentarios, usuario) VALUES ('CARGA EXCEL', 0, 'prueba', @p0); SELECT SCOPE_IDENTITY()", usuario))
    End Function

    Public Function Estado(id As Integer) As String
        Return CStr(Sql("SELECT status FROM messages WHERE id = @p0", id))
    End Function

    ''' <summary>A Main for the user, made and shown (so its Load runs) as the program does it.</summary>
    Public Function NuevaMain(usuario As String) As SMSengine_cliente.Main
        SMSengine_cliente.My.MySettings.Default.idusuario = usuario
        Dim main As New SMSengine_cliente.Main()
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Calls one of Main's private methods, such as an event handler.</summary>
    Public Function Llamar(main As Object, metodo As String, ParamArray argumentos() As Object) As Object
        Dim info As MethodInfo = main.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Try
            Return info.Invoke(main, argumentos)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>One of Main's private fields or controls.</summary>
    Public Function Campo(main As Object, nombre As String) As Object
        Const todos As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim propiedad As PropertyInfo = main.GetType().GetProperty(nombre, todos)
        If propiedad IsNot Nothing Then Return propiedad.GetValue(main)
        Return main.GetType().GetField(nombre, todos).GetValue(main)
    End Function

    ''' <summary>
    ''' While alive, answers every dialog that opens over Main: types Entrada into its text box, if any,
    ''' and clicks Respuesta. Vistos keeps each dialog's caption and text.
    ''' </summary>
    Public Class Dialogos
        Implements IDisposable

        Private ReadOnly reloj As New System.Windows.Forms.Timer With {.Interval = 50}
        Public Respuesta As DialogResult = DialogResult.Yes
        Public Entrada As String
        Public ReadOnly Vistos As New List(Of String)

        Public Sub New()
            AddHandler reloj.Tick, AddressOf Responder
            reloj.Start()
        End Sub

        Private Sub Responder(sender As Object, e As EventArgs)
            For Each dialogo As Form In Application.OpenForms.Cast(Of Form).ToList()
                If TypeOf dialogo Is SMSengine_cliente.Main OrElse Not dialogo.Modal Then Continue For
                Dim texto As FieldInfo = dialogo.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                Vistos.Add(dialogo.Text & ": " & If(texto Is Nothing, "", CStr(texto.GetValue(dialogo))))
                Dim caja As TextBox = Controles(dialogo).OfType(Of TextBox).FirstOrDefault()
                Dim deseada As DialogResult = Respuesta
                If caja IsNot Nothing AndAlso Entrada IsNot Nothing Then
                    caja.Text = Entrada
                    deseada = DialogResult.OK
                End If
                Dim boton As Button = Controles(dialogo).OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = deseada)
                If boton IsNot Nothing Then
                    boton.PerformClick()
                Else
                    dialogo.DialogResult = deseada
                End If
            Next
        End Sub

        Private Shared Function Controles(padre As Control) As IEnumerable(Of Control)
            Return padre.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Controles(c)))
        End Function

        ''' <summary>What the dialogs said, one per line.</summary>
        Public Overrides Function ToString() As String
            Return String.Join(vbLf, Vistos)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            reloj.Dispose()
        End Sub
    End Class

End Module
