' Stores a greeting in a module-level property, then prints it to debug output.
Imports Microsoft.SPOT
Public Module Module1

    Public Sub Main()
        MyProperty = "Hello"
        Debug.Print(MyProperty)
    End Sub
    Public Property MyProperty As String
End Module
