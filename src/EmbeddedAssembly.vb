''' <summary>
''' Copies an embedded resource of the running executable into the temp folder, loads it from that
''' file and keys it by full name, so GetAssembly can return it afterwards; a name that was never
''' loaded gives Nothing.
''' </summary>
Public Class EmbeddedAssembly

    Private Shared ReadOnly Assemblies As New Dictionary(Of String, Assembly)

    Public Shared Sub Load(embeddedResource As String, fileName As String)
        Dim bytes As Byte()
        Using stream = Assembly.GetExecutingAssembly().GetManifestResourceStream(embeddedResource), memory As New MemoryStream
            stream.CopyTo(memory)
            bytes = memory.ToArray()
        End Using
        Dim filePath = Path.Combine(Path.GetTempPath(), fileName)
        ' The file is written only when it is absent or its bytes differ, so a repeated start
        ' leaves its write time unchanged.
        If Not File.Exists(filePath) OrElse Not File.ReadAllBytes(filePath).SequenceEqual(bytes) Then File.WriteAllBytes(filePath, bytes)
        Dim loaded = Assembly.LoadFile(filePath)
        Assemblies(loaded.FullName) = loaded
    End Sub

    Public Shared Function GetAssembly(assemblyFullName As String) As Assembly
        Dim kept As Assembly = Nothing
        Assemblies.TryGetValue(assemblyFullName, kept)
        Return kept
    End Function

End Class
