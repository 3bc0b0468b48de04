' Stand-in for the Windows service manager, which this machine lacks: System.ServiceProcess's
' ServiceController with only the members that services.vb calls (Dispose comes from Component, as
' on Windows). A service of this computer is a file named after its service name in the folder that
' the environment variable SERVICES_DIR names; its text is its status, "Running" or "Stopped".
Namespace Global.System.ServiceProcess

    Public Class ServiceController
        Inherits ComponentModel.Component

        Public Property MachineName As String
        Public Property ServiceName As String

        ''' <summary>
        ''' Stops the service. Like Windows, throws InvalidOperationException for a service that this
        ''' computer doesn't have.
        ''' </summary>
        Public Sub [Stop]()
            Dim path As String = IO.Path.Combine(Environment.GetEnvironmentVariable("SERVICES_DIR"), ServiceName)
            If Not IO.File.Exists(path) Then
                Throw New InvalidOperationException("Service " & ServiceName & " was not found on computer '" & MachineName & "'.")
            End If
            IO.File.WriteAllText(path, "Stopped")
        End Sub
    End Class

End Namespace
