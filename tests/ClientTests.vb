' Drives both clients against stubs/SoapStandIn on 127.0.0.1.
Public Class ClientTests
    Const Input As String = "<episode id=""4"">A &amp; B</episode>"

    ' One stand-in on a free port for the whole run, with two carriers.
    Shared ReadOnly Url As String = "http://127.0.0.1:" & StartStandIn(0) & "/service.asmx"

    Shared Function StartStandIn(ByVal port As Integer) As Integer
        If port = 0 Then
            Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
            probe.Start()
            port = CType(probe.LocalEndpoint, IPEndPoint).Port
            probe.Stop()
        End If
        Dim server As New Threading.Thread(Sub() SoapStandIn.Main({port.ToString(), "Alpha", "Beta"})) With {.IsBackground = True}
        server.Start()
        ' Polls with plain TCP connects for up to about five seconds (50 tries, 100 ms apart)
        ' until the listener accepts; the port is returned even if it never does.
        For attempt As Integer = 1 To 50
            Try
                Using client As New Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Return port
    End Function

    ''' <summary>
    ''' Subclassing is the only way to reach the protected GetWebRequest and see the request the
    ''' client would send.
    ''' </summary>
    Private Class RequestInspector
        Inherits ContentProducerAPIWebService
        Public Function RequestFor(ByVal uri As Uri) As HttpWebRequest
            Return CType(GetWebRequest(uri), HttpWebRequest)
        End Function
    End Class

    <Fact>
    Public Sub ProfileServiceReachesEachOperationWithItsValuesInOrder()
        Dim profiles As New ProfileService With {.Url = Url}
        ' Carriers come back as anyType items, so the client returns an Object array holding the
        ' two names passed in StartStandIn.
        Assert.Equal(New Object() {"Alpha", "Beta"}, profiles.GetCarriers())
        Assert.Equal("GetProfiles pw 7", profiles.GetProfiles("pw", 7))
        Assert.Equal("GetProfile pw 7 3", profiles.GetProfile("pw", 7, 3))
        Assert.Equal("InsertProfile pw 7 " & Input, profiles.InsertProfile("pw", 7, Input))
        Assert.Equal("UpdateProfile pw 7 " & Input, profiles.UpdateProfile("pw", 7, Input))
        Assert.Equal("DeleteProfile pw 7 3", profiles.DeleteProfile("pw", 7, 3))
        Assert.Equal("ApplyProfile pw 7 3", profiles.ApplyProfile("pw", 7, 3))
        Assert.Equal("GetLogicOperators pw", profiles.GetLogicOperators("pw"))
        Assert.Equal("GetProfileIdsUsingCategory pw 5", profiles.GetProfileIdsUsingCategory("pw", 5))
        Assert.Equal("GetProfileIdsUsingField pw 6", profiles.GetProfileIdsUsingField("pw", 6))
    End Sub

    <Fact>
    Public Sub DuplicateOperationsSendTheirIdsAndArrays()
        Dim content As New ContentProducerAPIWebService With {.Url = Url}
        Assert.Equal("DuplicateEpisode 1 2 delete", content.DuplicateEpisode(1, 2, "delete"))
        Assert.Equal("DuplicateContentItem 3 2", content.DuplicateContentItem(3, 2))
        Assert.Equal("DuplicateContentItemGroup 4 2", content.DuplicateContentItemGroup(4, 2))
        ' Each array is joined by commas and each parameter by spaces: {1, 2}, {5} and 9 give "1,2
        ' 5 9".
        Assert.Equal("DuplicateContentItems 1,2 5 9", content.DuplicateContentItems(New Object() {1, 2}, New Object() {5}, 9))
    End Sub

    <Fact>
    Public Sub EveryReceiveOperationSendsItsInputUnchanged()
        Dim content As New ContentProducerAPIWebService With {.Url = Url}
        ' Both spellings are matched, since "Receive" does not start with "Recie"; the Begin and
        ' End variants start otherwise and are excluded. The count of 43 makes any added, dropped
        ' or renamed operation fail here.
        Dim operations = GetType(ContentProducerAPIWebService).GetMethods().Where(Function(method) method.Name.StartsWith("Recie") OrElse method.Name.StartsWith("Receive"))
        Assert.Equal(43, operations.Count())
        For Each operation In operations
            Assert.Equal(operation.Name & " " & Input, CStr(operation.Invoke(content, {Input})))
        Next
    End Sub

    <Fact>
    Public Sub BeginAndEndCarryTheCallAndItsState()
        Dim profiles As New ProfileService With {.Url = Url}
        Dim reply As String = Nothing, state As Object = Nothing
        Dim done As New Threading.ManualResetEvent(False)
        ' The callback runs on another thread, so the event lets the test wait up to ten seconds;
        ' the last argument must come back as AsyncState.
        profiles.BeginGetProfile("pw", 7, 3, Sub(result)
                                                 reply = profiles.EndGetProfile(result)
                                                 state = result.AsyncState
                                                 done.Set()
                                             End Sub, "state")
        Assert.True(done.WaitOne(10000))
        Assert.Equal("GetProfile pw 7 3", reply)
        Assert.Equal("state", state)

        Dim content As New ContentProducerAPIWebService With {.Url = Url}
        ' With no callback, End blocks until the reply arrives.
        Assert.Equal("RecieveEpisodeXML " & Input, content.EndRecieveEpisodeXML(content.BeginRecieveEpisodeXML(Input, Nothing, Nothing)))
    End Sub

    <Fact>
    Public Sub AddressComesFromAppSettingsElseLocalhost()
        Assert.Equal("http://localhost/TelteRo.ContentProducerAPIs.Webservice/main.asmx", New ContentProducerAPIWebService().Url)
        ' The example, copied beside the tests with its Example.exe.config, names the stand-in on 127.0.0.1:8080 for both clients.
        StartStandIn(8080)
        ' Each run's output is trimmed, and the two are joined with a line feed, so GetCarriers
        ' must print one carrier per line.
        Assert.Equal("RecieveEpisodeXML <episode/>" & vbLf & "Alpha" & vbLf & "Beta", RunExample("RecieveEpisodeXML ""<episode/>""") & vbLf & RunExample("GetCarriers"))
        Assert.StartsWith("Usage:", RunExample("GetProfile pw"))
    End Sub

    Private Shared Function RunExample(ByVal arguments As String) As String
        ' Standard output is read to the end before waiting, so a full pipe cannot leave the child
        ' blocked while the test waits for it.
        Using run As Process = Process.Start(New ProcessStartInfo("mono", "Example.exe " & arguments) With {.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory, .UseShellExecute = False, .RedirectStandardOutput = True})
            Dim output As String = run.StandardOutput.ReadToEnd().Trim()
            run.WaitForExit()
            Return output
        End Using
    End Function

    <Fact>
    Public Sub InputThatIsNotXmlComesBackAsSoapException()
        Dim content As New ContentProducerAPIWebService With {.Url = Url}
        Dim fault = Assert.Throws(Of SoapException)(Function() content.RecieveEpisodeXML("<episode>"))
        Assert.Equal("Client", fault.Code.Name)
        Assert.Throws(Of SoapException)(Function() content.RecieveContactRoleXML("<episode>"))
    End Sub

    <Fact>
    Public Sub EveryRequestGoesOutWithoutKeepAlive()
        ' Inspects the request the client would build without sending anything.
        Assert.False(New RequestInspector().RequestFor(New Uri(Url)).KeepAlive)
    End Sub
End Class
