' The tests' own fake of the web service, on the URL that the tests' App.config gives the
' proxy. Each AreaCodeWorld call is answered with the fields of Answer.
Public Class FakeService
    Implements IDisposable

    ''' <summary>
    ''' Each pair becomes one element of the result, named by the key. Values go into the XML
    ''' unescaped, so they must be plain text. An empty dictionary yields an empty result, with
    ''' every field Nothing.
    ''' </summary>
    Public ReadOnly Answer As New Dictionary(Of String, String)
    ''' <summary>
    ''' Only POSTs are counted, so GET connection checks never add to it.
    ''' </summary>
    Public Calls As Integer
    Private ReadOnly Listener As New System.Net.HttpListener

    Public Sub New()
        ' The port must match the URL in the tests' App.config, and only one instance can listen
        ' on it at a time.
        Listener.Prefixes.Add("http://localhost:18090/")
        Listener.Start()
        Listener.BeginGetContext(AddressOf Serve, Nothing)
    End Sub

    Private Sub Serve(ByVal Result As IAsyncResult)
        Dim Context As System.Net.HttpListenerContext
        Try
            ' Once Dispose closes the listener, this throws and the callback chain stops.
            Context = Listener.EndGetContext(Result)
        Catch ex As Exception
            Return ' stopped
        End Try
        ' The listener is re-armed before this request is answered, so the next request can be
        ' accepted meanwhile.
        Listener.BeginGetContext(AddressOf Serve, Nothing)

        ' A GET gets this text with status 200, which is enough for the form's connection check.
        Dim Body As String = "up"
        If Context.Request.HttpMethod = "POST" Then
            Calls += 1
            Body = "<soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" &
                "<AreaCodeWorldResponse xmlns=""http://www.symeza.com/""><AreaCodeWorldResult>" &
                String.Concat(Answer.Select(Function(Field) "<" & Field.Key & ">" & Field.Value & "</" & Field.Key & ">")) &
                "</AreaCodeWorldResult></AreaCodeWorldResponse></soap:Body></soap:Envelope>"
            Context.Response.ContentType = "text/xml; charset=utf-8"
        End If
        Dim Bytes() As Byte = System.Text.Encoding.UTF8.GetBytes(Body)
        Context.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
        Context.Response.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing makes the pending EndGetContext throw, which ends Serve.
        Listener.Close()
    End Sub

End Class
