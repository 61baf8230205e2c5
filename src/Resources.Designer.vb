Option Strict On
Option Explicit On


Friend Class Resources

    Private Shared manager As Global.System.Resources.ResourceManager

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
    End Sub

    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If (manager Is Nothing) Then
                manager = New Global.System.Resources.ResourceManager("MFConsoleApplication1.Resources", GetType(Resources).Assembly)
            End If
            Return manager
        End Get
    End Property

    Friend Shared Function GetString(ByVal id As StringResources) As String
        Return CType(Global.Microsoft.SPOT.ResourceUtility.GetObject(Resources.ResourceManager, id), String)
    End Function

    <Global.System.SerializableAttribute()> _
    Friend Enum StringResources As Short
        [String1] = 1228
    End Enum
End Class
