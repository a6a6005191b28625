Namespace CoreAudio
    ''' <summary>
    ''' Moves and cleans up the job folders of the audio directories. Each file moved or deleted is
    ''' added as a line to ArrFileNames, and what went wrong goes to strOutputLog.
    ''' </summary>
    Public Class Core

        ''' <summary>
        ''' Moves the first intJobsToCopy job folders of strSource, in the order GetDirectories gives
        ''' them, into strDestination with their subfolder layout. Like the Inbox to Working step, at
        ''' least one job is handled. strSearchPattern limits the files moved (Nothing: all files); a
        ''' job folder is removed once no file is left in it.
        ''' </summary>
        Public Sub F0030_CoreAudio_MoveFiles(strSource As String, strDestination As String, ByRef strOutputLog As String, ArrFileNames As ArrayList, intJobsToCopy As Integer, strSearchPattern As String)
            Dim strMethodName As String = System.Reflection.MethodBase.GetCurrentMethod().Name.Replace("()", "")

            Try
                Dim intJobCounter As Integer = 0

                For Each strJobDirectory As String In IO.Directory.GetDirectories(strSource)
                    For Each strFile As String In IO.Directory.GetFiles(strJobDirectory, If(strSearchPattern, "*"), IO.SearchOption.AllDirectories)
                        MoveFile(strFile, strDestination + strFile.Substring(strSource.Length), ArrFileNames)
                    Next

                    If IO.Directory.GetFiles(strJobDirectory, "*", IO.SearchOption.AllDirectories).Length = 0 Then
                        IO.Directory.Delete(strJobDirectory, True)
                    End If

                    intJobCounter = intJobCounter + 1
                    If intJobCounter >= intJobsToCopy Then
                        Exit For
                    End If
                Next

            Catch ex As Exception
                strOutputLog = "Method: " + strMethodName + " :: " + "Error: " + ex.Message
            End Try
        End Sub

        ''' <summary>
        ''' Empties every job folder of strWorking: each .wav file goes to the same place under
        ''' strInboxArchive, every other file to the same place under strOutbox. The emptied job
        ''' folders are removed from strWorking.
        ''' </summary>
        Public Sub MoveFiles_FromWorking(strWorking As String, strInboxArchive As String, strOutbox As String, ByRef strOutputLog As String, ArrFileNames As ArrayList)
            Dim strMethodName As String = System.Reflection.MethodBase.GetCurrentMethod().Name.Replace("()", "")

            Try
                For Each strJobDirectory As String In IO.Directory.GetDirectories(strWorking)
                    For Each strFile As String In IO.Directory.GetFiles(strJobDirectory, "*", IO.SearchOption.AllDirectories)
                        Dim strRelativePath As String = strFile.Substring(strWorking.Length)

                        If IO.Path.GetExtension(strFile).ToLower = ".wav" Then
                            MoveFile(strFile, strInboxArchive + strRelativePath, ArrFileNames)
                        Else
                            MoveFile(strFile, strOutbox + strRelativePath, ArrFileNames)
                        End If
                    Next

                    IO.Directory.Delete(strJobDirectory, True)
                Next

            Catch ex As Exception
                strOutputLog = "Method: " + strMethodName + " :: " + "Error: " + ex.Message
            End Try
        End Sub

        ''' <summary>
        ''' Deletes the files of strArchive last written more than intDays days ago. With 0 every
        ''' file is deleted.
        ''' </summary>
        Public Sub F0035_CoreAudio_ArchiveCleanUpDays(strArchive As String, intDays As Integer, ArrFileNames As ArrayList)
            For Each strFile As String In IO.Directory.GetFiles(strArchive, "*", IO.SearchOption.AllDirectories)
                If intDays = 0 OrElse IO.File.GetLastWriteTime(strFile) < Now.AddDays(-intDays) Then
                    IO.File.Delete(strFile)
                    ArrFileNames.Add("File deleted: " + strFile)
                End If
            Next
        End Sub

        Private Sub MoveFile(strFile As String, strNewFile As String, ArrFileNames As ArrayList)
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(strNewFile))
            IO.File.Move(strFile, strNewFile)
            ArrFileNames.Add("File moved: " + strFile + " to " + strNewFile)
        End Sub

    End Class
End Namespace
