Namespace GarneLin
    '** Here we implement a class Help in namespace GarneLin. It's Shared Help.ShowHelp
    '** method will launch a page with a handle returned to the invoking code.
    '** We should be able to take care of the implementation for us once the handle is
    '** passed back to us. ShowHelp and CloseHelp is a sample of functionality we may
    '** include as part of a shared Help class.
    Public Class Help
        ''' <summary>
        ''' Process.Start can return Nothing when no new process is started, so callers may store
        ''' Nothing.
        ''' </summary>
        Public Shared Function ShowHelp(ByVal url As String) As Process
            Dim pStart As New ProcessStartInfo
            With pStart
                .FileName = url
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            Return Process.Start(pStart)
        End Function
        ''' <summary>
        ''' Nothing and exited processes are skipped because Kill throws on a process that has
        ''' already exited.
        ''' </summary>
        Public Shared Sub CloseHelp(ByVal proc As Process)
            If Not proc Is Nothing Then
                If Not proc.HasExited Then
                    proc.Kill()
                End If
            End If
        End Sub
    End Class
End Namespace
