Imports System.IO
''' <summary>
''' Extracts resources embedded in this assembly to files on disk.
''' </summary>
Module embeddeditems
    ''' <summary>
    ''' Writes the first manifest resource whose name contains resourceName, ignoring case, to
    ''' fileName. An existing file is overwritten. When no name matches, nothing is written and no
    ''' error is raised.
    ''' </summary>
    Public Sub SaveToDisk(ByVal resourceName As String, ByVal fileName As String)
        Dim thisAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        For Each name As String In thisAssembly.GetManifestResourceNames()
            If name.ToLower().IndexOf(resourceName.ToLower()) <> -1 Then

                Using s As Stream = thisAssembly.GetManifestResourceStream(name)
                    If s IsNot Nothing Then
                        Using br As New System.IO.BinaryReader(s)
                            ' CInt limits a single resource to about 2 GB.
                            Dim buffer As Byte() = br.ReadBytes(CInt(s.Length))
                            Using fs As New System.IO.FileStream(fileName, System.IO.FileMode.Create)
                                Using bw As New System.IO.BinaryWriter(fs)
                                    bw.Write(buffer)
                                    bw.Close()
                                End Using
                            End Using
                        End Using
                    End If
                End Using
                ' Only the first matching name is used, even when its stream is Nothing.
                Exit For
            End If

        Next
    End Sub

End Module
