Imports PocketUAELauncher

Public Class RegistryTests

    <Fact>
    Public Sub ReadsValuesThroughTheDeviceCalls()
        ' The temporary folder acts as the registry root through COREDLL_REGISTRY: keys become
        ' folders and values become files.
        Dim strRegistry As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim strKey As String = Path.Combine(strRegistry, "HKEY_LOCAL_MACHINE", "Software", "Test")
        Directory.CreateDirectory(strKey)
        ' The value is stored as UTF-16 with a trailing null, which the read must drop to give
        ' "Amiga".
        File.WriteAllBytes(Path.Combine(strKey, "Name"), Text.Encoding.Unicode.GetBytes("Amiga" & ChrW(0)))
        File.WriteAllBytes(Path.Combine(strKey, "Count"), BitConverter.GetBytes(42))
        ' Two bytes are too short for a four-byte integer, so the read must give 0, the same as
        ' for a missing key or value.
        File.WriteAllBytes(Path.Combine(strKey, "Short"), New Byte() {1, 2})
        Environment.SetEnvironmentVariable("COREDLL_REGISTRY", strRegistry)
        Try
            Assert.Equal("Amiga", Registry.GetString(Registry.RootKey.LocalMachine, "Software\Test", "Name"))
            Assert.Equal(42, Registry.GetInt(Registry.RootKey.LocalMachine, "Software\Test", "Count"))
            Assert.Equal("", Registry.GetString(Registry.RootKey.LocalMachine, "Software\Test", "Missing"))
            Assert.Equal(0, Registry.GetInt(Registry.RootKey.LocalMachine, "Software\Missing", "Count"))
            Assert.Equal(0, Registry.GetInt(Registry.RootKey.LocalMachine, "Software\Test", "Short"))
        Finally
            Directory.Delete(strRegistry, True)
        End Try
    End Sub
End Class
