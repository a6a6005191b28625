Namespace xmlLegal.Utilities.Core
    ''' <summary>
    ''' Directory and program helpers used by the form.
    ''' </summary>
    Public Class Utilities

        ''' <summary>
        ''' Creates strPath with any missing parent directories. When that fails, intErrorNumber and
        ''' strError are filled with the error's number and message.
        ''' </summary>
        Public Sub CreateDirectory3(strPath As String, ByRef intErrorNumber As Short, ByRef strError As String)
            Try
                IO.Directory.CreateDirectory(strPath)
            Catch ex As Exception
                intErrorNumber = Err.Number
                strError = ex.Message
            End Try
        End Sub

        ''' <summary>
        ''' Writes strText to a new .txt file in the temporary folder and opens it in Notepad.
        ''' </summary>
        Public Sub OpenTextInNotepad(strText As String)
            Dim strFilePath As String = IO.Path.Combine(IO.Path.GetTempPath(), "AudioFileLog_" + Now.ToString("yyyyMMdd_HHmmss_fff") + ".txt")

            IO.File.WriteAllText(strFilePath, strText)
            Process.Start("notepad.exe", """" + strFilePath + """")
        End Sub

        ''' <summary>
        ''' Opens strDirectory in Windows Explorer.
        ''' </summary>
        Public Sub LaunchWindowsExplorer(strDirectory As String)
            Process.Start("explorer.exe", """" + strDirectory + """")
        End Sub

    End Class
End Namespace
