' Calls one operation of ProfileService or ContentProducerAPIWebService and prints the reply.
' Usage: Example <Operation> [argument ...]; an Object() argument is a comma-separated list.
Public Module Example
    Public Function Main(ByVal args As String()) As Integer
        Dim profiles As New ProfileService()
        profiles.Url = ConfigurationManager.AppSettings("ProfileServiceUrl")
        ' ProfileService is tried first, so an operation with the same name and parameter count on
        ' both clients runs only against it.
        For Each client As Object In {profiles, New ContentProducerAPIWebService()}
            Dim operation As MethodInfo = If(args.Length = 0, Nothing, client.GetType().GetMethod(args(0)))
            ' The attribute test keeps only SOAP operations, so Begin/End methods and inherited
            ' members are skipped, and the parameter count must equal the arguments after the
            ' name.
            If operation Is Nothing OrElse Not operation.IsDefined(GetType(SoapDocumentMethodAttribute), False) OrElse operation.GetParameters().Length <> args.Length - 1 Then
                Continue For
            End If
            ' For "DuplicateContentItems 1,2 3 7" this yields {"1","2"}, {"3"} and 7; a
            ' non-numeric value throws FormatException outside the Try.
            Dim values As Object() = operation.GetParameters().Select(Function(parameter, i) If(parameter.ParameterType Is GetType(Object()), CObj(args(i + 1).Split(","c)), Convert.ChangeType(args(i + 1), parameter.ParameterType, Globalization.CultureInfo.InvariantCulture))).ToArray()
            Try
                Dim reply As Object = operation.Invoke(client, values)
                ' A Nothing reply prints an empty line.
                For Each line As Object In If(TryCast(reply, Object()), {reply})
                    Console.WriteLine(line)
                Next
                Return 0
            Catch ex As TargetInvocationException When TypeOf ex.InnerException Is SoapException OrElse TypeOf ex.InnerException Is WebException
                Console.WriteLine(ex.InnerException.Message)
                Return 1
            End Try
        Next
        Console.WriteLine("Usage: Example <Operation> [argument ...], an operation of ProfileService or ContentProducerAPIWebService with one argument per parameter")
        Return 1
    End Function
End Module
