<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Points Mono's registry at a temporary folder and empties the add-in's keys.</summary>
Public Module Helpers
    Public Sub FreshRegistry()
        If Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH") Is Nothing Then
            Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", IO.Path.Combine(IO.Path.GetTempPath(), "wm2c-registry-" & Process.GetCurrentProcess().Id))
        End If
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\VelvoraEnterprises", False)
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("SWSecurityKeys", False)
    End Sub

    Public Function RegValue(ByVal key As String, ByVal name As String) As Object
        Return Microsoft.Win32.Registry.GetValue(key, name, Nothing)
    End Function
End Module
