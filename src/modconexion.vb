Module modconexion
    ' Folder of the strips; frmmain sets it before each setvineta.
    Public domain As String

    ' True when the program's server answers its root page within a few seconds.
    Public Function IsConnected() As Boolean
        Try
            Dim peticion As System.Net.WebRequest = System.Net.WebRequest.Create("http://www.vinetas-diarias.example/")
            peticion.Timeout = 5000
            peticion.GetResponse().Close()
            Return True
        Catch
            Return False
        End Try
    End Function
End Module
