' Stand-in for the device library Microsoft.SPOT, holding only what src/ calls.
Namespace Global.Microsoft.SPOT

    Public NotInheritable Class Debug
        Public Shared Sub Print(ByVal text As String)
            Console.WriteLine(text)
        End Sub
    End Class

    Public NotInheritable Class ResourceUtility
        Public Shared Function GetObject(ByVal rm As Global.System.Resources.ResourceManager, ByVal id As [Enum]) As Object
            Return rm.GetObject(id.ToString())
        End Function
    End Class

End Namespace
