Public Class Util
    ' The program's own assembly, so the version is the same wherever the program is loaded from.
    Public Shared ReadOnly Property Version() As String
        Get
            Return "v" & System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString(3)
        End Get
    End Property
End Class
