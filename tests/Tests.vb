''' <summary>
''' Checks that Main prints Hello followed by a newline, and that the String1 resource reads as
''' Hello.
''' </summary>
Public Class Tests

    <Fact>
    Public Sub MainPrintsHello()
        Dim output As New StringWriter()
        ' Console output goes into the StringWriter, so the test can compare what Main wrote.
        Console.SetOut(output)
        Module1.Main()
        Assert.Equal("Hello" & Environment.NewLine, output.ToString())
    End Sub

    <Fact>
    Public Sub GetStringReadsString1()
        Assert.Equal("Hello", Resources.GetString(Resources.StringResources.String1))
    End Sub

End Class
