Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

''' <summary>
''' Lo que comparten las pruebas: un servidor de versiones propio en este equipo al que apuntan las
''' peticiones web del programa, la espera con los mensajes de Windows Forms en marcha y las
''' respuestas a las ventanas modales.
''' </summary>
Module Ayuda
    Private servidor As TcpListener
    Private versionServida As String

    Sub ServirVersion(version As String)
        versionServida = version
        If servidor Is Nothing Then
            servidor = New TcpListener(IPAddress.Loopback, 0)
            servidor.Start()
            Dim hilo As New Thread(AddressOf Atender) With {.IsBackground = True}
            hilo.Start()
        End If
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", CType(servidor.LocalEndpoint, IPEndPoint).Port)
    End Sub

    Sub SinServidor()
        Dim cerrado As New TcpListener(IPAddress.Loopback, 0)
        cerrado.Start()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", CType(cerrado.LocalEndpoint, IPEndPoint).Port)
        cerrado.Stop()
    End Sub

    Private Sub Atender()
        Do
            Using cliente = servidor.AcceptTcpClient(), flujo = cliente.GetStream()
                Dim lector As New StreamReader(flujo)
                Do While lector.ReadLine() <> ""
                Loop
                Dim respuesta = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Length: " & versionServida.Length & vbCrLf & vbCrLf & versionServida)
                flujo.Write(respuesta, 0, respuesta.Length)
            End Using
        Loop
    End Sub

    Function CarpetaNueva() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "odf-" & Guid.NewGuid().ToString("N"))).FullName
    End Function

    ''' <summary>Una carpeta con a.jpg del 3 de mayo de 2019 y b.jpg del 31 de diciembre de 2020.</summary>
    Function FotosDePrueba() As String
        Dim carpeta = CarpetaNueva()
        For Each foto In {("a.jpg", #5/3/2019 12:00#), ("b.jpg", #12/31/2020 12:00#)}
            File.WriteAllText(Path.Combine(carpeta, foto.Item1), foto.Item1)
            File.SetLastWriteTime(Path.Combine(carpeta, foto.Item1), foto.Item2)
        Next
        Return carpeta
    End Function

    Function Archivos(carpeta As String) As String()
        Return Directory.GetFiles(carpeta, "*", SearchOption.AllDirectories)
    End Function

    ''' <summary>Atiende los mensajes de Windows Forms hasta que se cumple la condición.</summary>
    Sub Esperar(condicion As Func(Of Boolean))
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Dim limite = Date.Now.AddSeconds(30)
        Do Until condicion()
            If Date.Now > limite Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' Ejecuta la acción mientras un temporizador contesta cada ventana modal que se abre con el
    ''' botón del texto siguiente de respuestas; devuelve el titulo y el texto de cada una.
    ''' </summary>
    Function Responder(accion As Action, ParamArray respuestas() As String) As List(Of String)
        Dim vistas As New List(Of String)
        Dim reloj As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler reloj.Tick,
            Sub()
                For Each ventana In Application.OpenForms.Cast(Of Form).ToArray()
                    Dim boton = ventana.Controls.OfType(Of Button).FirstOrDefault(Function(b) vistas.Count < respuestas.Length AndAlso b.Text = respuestas(vistas.Count))
                    If ventana.Modal AndAlso boton IsNot Nothing Then
                        Dim texto = ventana.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        vistas.Add(ventana.Text & ": " & texto?.GetValue(ventana))
                        boton.PerformClick()
                    End If
                Next
            End Sub
        reloj.Start()
        Try
            accion()
        Finally
            reloj.Dispose()
        End Try
        Return vistas
    End Function

    ''' <summary>
    ''' Desde el menu, al que vuelve desde un resumen anterior, como un usuario: elige la
    ''' operación en AñadirFotos, comienza, deja actuar a durante sobre Auto1 y espera el resumen.
    ''' </summary>
    Function Ejecutar(origen As String, destino As String, organizar As String, Optional prefijo As String = "", Optional opcion As Boolean = False, Optional mover As Boolean = False, Optional durante As Action(Of Auto1) = Nothing) As finished_dialog
        For Each anterior In Application.OpenForms.OfType(Of finished_dialog).ToArray()
            anterior.Button1.PerformClick()
        Next
        My.Forms.MainMenu.Show()
        My.Forms.MainMenu.Button1.PerformClick()
        Dim elegir = My.Forms.AñadirFotos
        elegir.TextBox1.Text = origen
        elegir.TextBox2.Text = destino
        elegir.RadioButton2.Checked = mover
        Dim organizaciones = {elegir.RadioButton3, elegir.RadioButton4, elegir.RadioButton5, elegir.RadioButton6}
        organizaciones("dmyr".IndexOf(organizar)).Checked = True
        elegir.TextBox3.Text = prefijo
        elegir.CheckBox1.Checked = opcion
        elegir.CheckBox2.Checked = opcion
        elegir.Button3.PerformClick()
        If durante IsNot Nothing Then durante(My.Forms.Auto1)
        Esperar(Function() Application.OpenForms.OfType(Of finished_dialog).Any())
        Return Application.OpenForms.OfType(Of finished_dialog).Single()
    End Function
End Module

''' <summary>Cada prueba sirve la versión del programa y cierra al final las ventanas que deja abiertas.</summary>
Public MustInherit Class Prueba
    Implements IDisposable
    Protected Shared ReadOnly versionPrograma As String = GetType(MainMenu).Assembly.GetName().Version.ToString()

    Sub New()
        ServirVersion(versionPrograma)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each ventana In Application.OpenForms.Cast(Of Form).ToArray()
            ventana.Dispose()
        Next
    End Sub
End Class
