' Stand-in for System.Diagnostics.Process.Start(String), the one member of Process that PriraLio
' calls (frmFIWebs): Mono 6.8's shell execute finds xdg-open and never runs it, so a web address
' never opens. This hands the address on to xdg-open (Debian package xdg-utils), which opens it in
' the system's browser, and throws where that can't be started.
Namespace Global.System.Diagnostics

    Friend NotInheritable Class Process

        Public Shared Sub Start(ByVal fileName As String)
            ' This class hides the framework's Process by name, so that one is reached through its assembly.
            Dim tProcess As Type = GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process")
            Dim oInfo As New ProcessStartInfo("xdg-open", """" & fileName & """") With {.UseShellExecute = False}
            tProcess.GetMethod("Start", {GetType(ProcessStartInfo)}).Invoke(Nothing, {oInfo})
        End Sub

    End Class

End Namespace
