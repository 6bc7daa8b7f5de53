' Stand-in for Process.Start(fileName) of System.Diagnostics. Mono 6.8 throws Win32Exception when it is
' asked to open a document, and never reaches xdg-open, so the manual could not be opened. Only this
' member is here: it hands the file to xdg-open (Debian's xdg-utils), which opens it with the program
' set for its type.
Namespace Global.System.Diagnostics

    Public Class Process

        Public Shared Sub Start(ByVal fileName As String)
            ' A full path, so that xdg-open does not take a name such as c:\… for a URL.
            Dim info As New ProcessStartInfo("xdg-open", """" & IO.Path.GetFullPath(fileName) & """")
            info.UseShellExecute = False
            ' The framework's Process, which this class hides from the program's own code.
            Dim framework As Type = GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process")
            framework.GetMethod("Start", New Type() {GetType(ProcessStartInfo)}).Invoke(Nothing, New Object() {info})
        End Sub

    End Class

End Namespace
