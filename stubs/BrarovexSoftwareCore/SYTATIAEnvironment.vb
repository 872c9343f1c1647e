' Stand-in for the maker's environment-report service, which can't be had here: it prints the
' report it is given as one line on standard output and sends nothing anywhere.

Public Class SYTATIAEnvironment

    Public Shared Sub SendEnvironmentData(assembly As Assembly, apiKey As String, field1 As String, field2 As String, field3 As String)
        Dim name As AssemblyName = assembly.GetName()
        Console.WriteLine("{0} {1} on {2}, runtime {3}", name.Name, name.Version, Environment.OSVersion, Environment.Version)
    End Sub
End Class
