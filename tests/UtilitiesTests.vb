''' <summary>
''' Tests SaveToDisk against the embedded resource's bytes, read directly as the expected content,
''' for both a matching and an unmatched name.
''' </summary>
Public Class UtilitiesTests

    <Fact>
    Public Sub SaveToDiskWritesTheMatchingResourceAndNothingWithoutAMatch()
        Dim expected() As Byte
        Using s = GetType(DFUGUI.AboutBox).Assembly.GetManifestResourceStream("DFUGUI.AboutBox.resources"),
              m = New System.IO.MemoryStream()
            s.CopyTo(m)
            expected = m.ToArray()
        End Using
        Dim fileName = System.IO.Path.GetTempFileName()
        Try
            ' Prefilling 100 extra bytes makes the equality fail unless the file is truncated, not
            ' just overwritten.
            System.IO.File.WriteAllBytes(fileName, New Byte(expected.Length + 99) {})
            DFUGUI.Utilities.SaveToDisk("aboutbox.RESOURCES", fileName)
            Assert.Equal(expected, System.IO.File.ReadAllBytes(fileName))

            System.IO.File.Delete(fileName)
            ' Deleting first means the absence proves no file was created.
            DFUGUI.Utilities.SaveToDisk("no such resource", fileName)
            Assert.False(System.IO.File.Exists(fileName))
        Finally
            System.IO.File.Delete(fileName)
        End Try
    End Sub

End Class
