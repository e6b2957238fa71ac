Imports System.Net
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ayuda
    ' Raises a control's event the way Windows Forms does, through its protected On... method.
    Sub Evento(objeto As Object, metodo As String, Optional e As EventArgs = Nothing)
        Dim metodoInfo = objeto.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        metodoInfo.Invoke(objeto, If(metodoInfo.GetParameters().Length = 0, Nothing, New Object() {If(e, EventArgs.Empty)}))
    End Sub

    ' Writes HKLM\SOFTWARE\LorveLio afresh; Nothing leaves the key out. Only under MONO_REGISTRY_PATH.
    Sub Registro(Optional autoclose As String = Nothing, Optional idioma As String = "CAST")
        Assert.False(String.IsNullOrEmpty(Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH")), "MONO_REGISTRY_PATH")
        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\LorveLio", False)
        If autoclose IsNot Nothing Then
            Dim regkey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\LorveLio")
            regkey.SetValue("autoclose", autoclose)
            regkey.SetValue("idioma", idioma)
            regkey.Close()
        End If
    End Sub

    ' Points the program's HTTP at a port where nothing listens: the server is unreachable.
    Sub SinServidor()
        Dim libre As New Sockets.TcpListener(IPAddress.Loopback, 0)
        libre.Start()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", CType(libre.LocalEndpoint, IPEndPoint).Port)
        libre.Stop()
    End Sub
End Module

' Each test starts with no registry key and no server, and closes the windows it opened.
Public MustInherit Class Prueba
    Implements IDisposable

    Sub New()
        Registro()
        SinServidor()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        For Each abierto In Application.OpenForms.Cast(Of Form).ToList()
            abierto.Dispose()
        Next
    End Sub
End Class

' The program's server on this machine, reached as its proxy: every page answers, version.txt with the given text.
Class Servidor
    Implements IDisposable
    Dim escucha As New Sockets.TcpListener(IPAddress.Loopback, 0)
    Dim version As String

    Sub New(Optional version As String = "1.1.2")
        Me.version = version
        escucha.Start()
        escucha.BeginAcceptTcpClient(AddressOf Responder, Nothing)
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", CType(escucha.LocalEndpoint, IPEndPoint).Port)
    End Sub

    Sub Responder(r As IAsyncResult)
        Try
            Using cliente = escucha.EndAcceptTcpClient(r), flujo = cliente.GetStream()
                escucha.BeginAcceptTcpClient(AddressOf Responder, Nothing)
                Dim lector As New IO.StreamReader(flujo)
                Dim peticion = lector.ReadLine()
                Do While lector.ReadLine() <> ""
                Loop
                Dim datos = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & If(peticion.Contains("version.txt"), version, "<html></html>"))
                flujo.Write(datos, 0, datos.Length)
            End Using
        Catch
        End Try
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        escucha.Stop()
        SinServidor()
    End Sub
End Class
