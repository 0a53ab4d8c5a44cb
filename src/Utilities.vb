''' <summary>
''' Copies the first embedded resource whose name contains a given text, ignoring case, into a file
''' on disk.
''' </summary>
Module Utilities

    Public Sub SaveToDisk(resourceName As String, fileName As String)
        Dim asm = System.Reflection.Assembly.GetExecutingAssembly
        For Each res In asm.GetManifestResourceNames()
            ' The match is a substring test, so "log" matches "Catalog.txt".
            If res.ToLower.IndexOf(resourceName.ToLower) <> -1 Then
                Using s = asm.GetManifestResourceStream(res)
                    ' Returns without writing a file when no stream comes back.
                    If (s Is Nothing) Then Return
                    Using r = New System.IO.BinaryReader(s)
                        Dim b() = r.ReadBytes(CInt(s.Length))
                        ' FileMode.Create overwrites any existing file.
                        Using fs = New System.IO.FileStream(fileName, System.IO.FileMode.Create)
                            Using bw = New System.IO.BinaryWriter(fs)
                                bw.Write(b)
                                ' Leaving the loop after one write still disposes every open
                                ' stream.
                                Exit For
                            End Using
                        End Using
                    End Using
                End Using
            End If
        Next
    End Sub

End Module
