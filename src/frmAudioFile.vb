''' <summary>
''' Runs a three-stage audio job pipeline over folders named in the application settings: Inbox,
''' Working and Outbox, plus an Inbox archive and an Outbox archive. Each first-level folder in a
''' stage counts as one job. The Create button takes up to the chosen number of Inbox jobs, writes a
''' placeholder .txt beside each .wav in a matching Working folder and moves the .wav there, then
''' can hand the Inbox to the core audio object for archiving. The Move button asks the same core
''' object to move Working files on to the Outbox and the Inbox archive. Progress goes through
''' RefreshProgress into m_AllText, the one log shared by the status box and the Notepad button, and
''' CountInboxWorkingJobs re-reads the folder counts after each run.
''' </summary>
Public Class frmAudioFile
    ''' <summary>
    ''' Settings are read once, when the form is created; a missing key leaves the field Nothing,
    ''' which Directory.Exists reports as absent and GetDirectories rejects with an exception.
    ''' </summary>
    Dim m_strInboxRemote As String = System.Configuration.ConfigurationManager.AppSettings("InboxRemote")
    Dim m_strOutboxRemote As String = System.Configuration.ConfigurationManager.AppSettings("OutboxRemote")
    Dim m_strWorkingRemote As String = System.Configuration.ConfigurationManager.AppSettings("WorkingRemote")
    Dim m_strInboxRemoteArchive As String = System.Configuration.ConfigurationManager.AppSettings("InboxRemoteArchive")
    Dim m_strOutboxRemoteArchive As String = System.Configuration.ConfigurationManager.AppSettings("OutboxRemoteArchive")
    ''' <summary>
    ''' Shared by the archive steps, which hand it folder paths and then read back the file list and
    ''' log text it leaves for them.
    ''' </summary>
    Dim m_oCoreAudio As New CoreAudio.Core
    ''' <summary>
    ''' Running log, newest entry first; RefreshProgress prepends to it and copies it whole into
    ''' txtStatus, and the Notepad button opens it as it stands.
    ''' </summary>
    Private m_AllText As String = ""
    ''' <summary>
    ''' Used by CreateBoxDirectory and released when the form closes.
    ''' </summary>
    Dim oUtilities As New xmlLegal.Utilities.Core.Utilities

    'Create a status update
    Private Event StatusChanged(ByVal StatusText As String)

    ''' <summary>
    ''' Shows each configured path with an icon for whether that folder exists, then fills the job
    ''' counts. The StatusChanged handler attached here stays attached until the end of the first
    ''' ButtonCreateWorkingFiles_Click.
    ''' </summary>
    Private Sub frmAudioFile_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Handle status changes
        AddHandler StatusChanged, AddressOf WriteLogOnStatusChanged

        ' Working is shown twice because it appears in two panels, one for each step that reads or
        ' writes it.
        txtAudioInboxDirectoryPath.Text = m_strInboxRemote
        txtAudioWorkingDirectoryPath1.Text = m_strWorkingRemote
        txtAudioWorkingDirectoryPath2.Text = m_strWorkingRemote
        txtAudioOutboxDirectoryPath.Text = m_strOutboxRemote
        txtAudioInboxArchiveDirectoryPath.Text = m_strInboxRemoteArchive
        txtAudioOutboxArchiveDirectoryPath.Text = m_strOutboxRemoteArchive

        'Check Directories
        If System.IO.Directory.Exists(m_strInboxRemote) Then
            ' Clicking a picture box whose folder is missing calls CreateBoxDirectory for that
            ' folder.
            Me.PictureBoxInboxExists.Image = My.Resources.DirectoryExists
        Else
            Me.PictureBoxInboxExists.Image = My.Resources.DirectoryDoesNotExist
        End If

        If System.IO.Directory.Exists(m_strWorkingRemote) Then
            Me.PictureBoxWorkingExists1.Image = My.Resources.DirectoryExists
        Else
            Me.PictureBoxWorkingExists1.Image = My.Resources.DirectoryDoesNotExist
        End If

        If System.IO.Directory.Exists(m_strWorkingRemote) Then
            Me.PictureBoxWorkingExists2.Image = My.Resources.DirectoryExists
        Else
            Me.PictureBoxWorkingExists2.Image = My.Resources.DirectoryDoesNotExist
        End If

        If System.IO.Directory.Exists(m_strOutboxRemote) Then
            Me.PictureBoxOutboxExists.Image = My.Resources.DirectoryExists
        Else
            Me.PictureBoxOutboxExists.Image = My.Resources.DirectoryDoesNotExist
        End If

        If System.IO.Directory.Exists(m_strInboxRemoteArchive) Then
            Me.PictureBoxInboxArchiveExists.Image = My.Resources.DirectoryExists
        Else
            Me.PictureBoxInboxArchiveExists.Image = My.Resources.DirectoryDoesNotExist
        End If

        If System.IO.Directory.Exists(m_strOutboxRemoteArchive) Then
            Me.PictureBoxOutboxArchiveExists.Image = My.Resources.DirectoryExists
        Else
            Me.PictureBoxOutboxArchiveExists.Image = My.Resources.DirectoryDoesNotExist
        End If

        ' The count boxes are filled by CountInboxWorkingJobs and read back by the copy and
        ' increment logic, so the user cannot type into them.
        TextBoxInboxJobs.Enabled = False
        TextBoxWorkingJobs.Enabled = False
        TextBoxOutboxJobs.Enabled = False
        TextBoxInboxArchiveJobs.Enabled = False
        TextBoxOutboxArchiveJobs.Enabled = False

        ' Also sets the jobs-to-copy box to the full Inbox count.
        CountInboxWorkingJobs()

    End Sub

    Private Sub frmAudioFile_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        oUtilities = Nothing
    End Sub

    ''' <summary>
    ''' Only the text box takes the chosen folder; m_strInboxRemote, which all processing reads,
    ''' keeps its configured value.
    ''' </summary>
    Private Sub btnBrowseAudioInboxDirectoryPath_Click(sender As System.Object, e As System.EventArgs)
        Try
            Dim oFolder As New FolderBrowserDialog

            oFolder.SelectedPath = m_strInboxRemote

            If oFolder.ShowDialog = DialogResult.OK Then
                txtAudioInboxDirectoryPath.Text = oFolder.SelectedPath
            End If

            oFolder = Nothing
        Catch ex As Exception
            MessageBox.Show("Error : " & ex.Message, "Testing Audio Files")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the chosen number of Inbox jobs to Working, archives that many from the Inbox only if
    ''' the copy succeeded, then recounts.
    ''' </summary>
    Private Sub ButtonCreateWorkingFiles_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCreateWorkingFiles.Click
        Dim intJobsToCopy As Integer
        Dim intInboxJobs As Integer

        'Clear text
        m_AllText = ""

        'Check Inbox
        If Not System.IO.Directory.Exists(m_strInboxRemote) Then
            ' This only warns; execution goes on to the steps below, which log their own errors if
            ' the folder is still missing.
            MessageBox.Show("The Inbox does not exist.  Click the red X to create your Inbox.", "Inbox Does Not Exist", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If

        'Check Working folder
        If Not System.IO.Directory.Exists(m_strWorkingRemote) Then
            MessageBox.Show("The Working Directory does not exist.  Click the red X to create your Working Directory.", "Working Directory Does Not Exist", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If

        'Section header
        RefreshProgress("============================================== Creating Text Files from Audio Files =======================================", False, False)

        Try
            ' CInt rounds a decimal entry (2.6 gives 3) and throws on text it cannot parse, which
            ' the Catch below turns into a stop.
            intJobsToCopy = CInt(TextBoxInboxJobsToCopy.Text)
            intInboxJobs = CInt(TextBoxInboxJobs.Text)
        Catch exCInt As Exception
            ' An empty or non-numeric count (the Inbox count stays empty when a folder is
            ' missing) stops the run before any file is moved.
            RefreshProgress("Error: " + exCInt.Message + " Process stopped.  No files were moved.")
            Exit Sub
        End Try

        ' Clamp example: an Inbox count of 3 with 5 requested sets both the box and intJobsToCopy
        ' to 3.
        If intJobsToCopy > intInboxJobs Then 'this should not happen unless a manual change is made
            TextBoxInboxJobsToCopy.Text = TextBoxInboxJobs.Text
            intJobsToCopy = intInboxJobs
        End If

        ' On failure some jobs may already sit in Working, because F0010 stops at the first error
        ' without undoing earlier moves.
        If Not F0010_AudioFiles_Inbox_To_Working(m_strInboxRemote, m_strWorkingRemote, intJobsToCopy) Then
            RefreshProgress("Error processing audio files. Process stopped.  Archive and move will not occur.")
        Else
            ' Receives the same count, so the archive step is asked for as many jobs as were just
            ' copied.
            F0011_ArchiveFiles_InboxArchive_JobXML(intJobsToCopy)
        End If

        ' Recounting resets the jobs-to-copy box to the new Inbox total; StatusChanged is then
        ' detached, so events raised later no longer reach the log until the form loads again.
        CountInboxWorkingJobs()

        'Cleanup subscriptions
        RemoveHandler StatusChanged, AddressOf WriteLogOnStatusChanged

    End Sub

    ''' <summary>
    ''' Moves Working output onward through the core object, then recounts; as above, a missing
    ''' folder only produces a warning.
    ''' </summary>
    Private Sub ButtonMoveWorkingFilesToOutbox_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMoveWorkingFilesToOutbox.Click
        'Clear text
        m_AllText = ""

        'Check Working folder
        If Not System.IO.Directory.Exists(m_strWorkingRemote) Then
            MessageBox.Show("The Working Directory does not exist.  Click the red X to create your Working Directory.", "Working Directory Does Not Exist", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If

        'Check Outbox directory
        If Not System.IO.Directory.Exists(m_strOutboxRemote) Then
            MessageBox.Show("The Outbox does not exist.  Click the red X to create your Inbox.", "Outbox Does Not Exist", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If

        'Section header
        RefreshProgress("============================================== Moving Working Files to Outbox =======================================", False, False)

        F0020_MoveFiles_Working_To_Outbox_And_InboxArchive()

        CountInboxWorkingJobs()

    End Sub

    Private Sub ButtonCleanArchives_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCleanArchives.Click
        MessageBox.Show("Not yet implemented.", "Not Implemented", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    'Button to clear current status
    Private Sub btnClearStatus_Click(sender As System.Object, e As System.EventArgs) Handles btnClearStatus.Click
        m_AllText = ""
        ' With the log emptied and no timestamp, the entry is just one line break, so the box
        ' shows a single blank line.
        RefreshProgress(m_AllText, False)
    End Sub

    Private Sub ButtonOpenLogInNotepad_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOpenLogInNotepad.Click
        ' A local instance, separate from the form's field.
        Dim oUtilities As New xmlLegal.Utilities.Core.Utilities

        oUtilities.OpenTextInNotepad(m_AllText)

        oUtilities = Nothing
    End Sub

    Private Sub ButtonInboxJobsToCopySetToOne_Click(sender As System.Object, e As System.EventArgs) Handles ButtonInboxJobsToCopySetToOne.Click
        JobsToCopySetToOne()
    End Sub

    Private Sub ButtonInboxJobsToCopyAddOne_Click(sender As System.Object, e As System.EventArgs) Handles ButtonInboxJobsToCopyAddOne.Click
        JobsToCopyIncrimentOne()
    End Sub

    Private Sub ButtonRefreshJobCounts_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRefreshJobCounts.Click
        CountInboxWorkingJobs()
    End Sub

    Private Sub ButtonSendOutboxFiles_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSendOutboxFiles.Click
        MessageBox.Show("Not yet implemented.", "Not Implemented", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub PictureBoxInboxExists_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxInboxExists.Click
        CreateBoxDirectory(m_strInboxRemote, PictureBoxInboxExists)
    End Sub

    Private Sub PictureBoxWorkingExists1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxWorkingExists1.Click
        ' Both picture boxes stand for the same Working folder, so a success here marks the other
        ' one as existing too.
        If CreateBoxDirectory(m_strWorkingRemote, PictureBoxWorkingExists1) Then
            Me.PictureBoxWorkingExists2.Image = My.Resources.DirectoryExists
        End If

    End Sub

    Private Sub PictureBoxWorkingExists2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxWorkingExists2.Click
        If CreateBoxDirectory(m_strWorkingRemote, PictureBoxWorkingExists2) Then
            Me.PictureBoxWorkingExists1.Image = My.Resources.DirectoryExists
        End If

    End Sub

    Private Sub PictureBoxOutboxExists_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxOutboxExists.Click
        CreateBoxDirectory(m_strOutboxRemote, PictureBoxOutboxExists)
    End Sub

    Private Sub PictureBoxInboxArchiveExists_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxInboxArchiveExists.Click
        CreateBoxDirectory(m_strInboxRemoteArchive, PictureBoxInboxArchiveExists)
    End Sub

    Private Sub PictureBoxOutboxArchiveExists_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxOutboxArchiveExists.Click
        CreateBoxDirectory(m_strOutboxRemoteArchive, PictureBoxOutboxArchiveExists)
    End Sub

    Private Sub btnOpenAudioInboxDirectoryPath_Click(sender As System.Object, e As System.EventArgs) Handles btnOpenAudioInboxDirectoryPath.Click
        OpenFolderInWindowsExplorer(m_strInboxRemote)
    End Sub

    Private Sub btnOpenAudioWorkingDirectoryPath1_Click(sender As System.Object, e As System.EventArgs) Handles btnOpenAudioWorkingDirectoryPath1.Click
        OpenFolderInWindowsExplorer(m_strWorkingRemote)
    End Sub

    Private Sub btnOpenAudioWorkingDirectoryPath2_Click(sender As System.Object, e As System.EventArgs) Handles btnOpenAudioWorkingDirectoryPath2.Click
        OpenFolderInWindowsExplorer(m_strWorkingRemote)
    End Sub

    Private Sub btnOpenAudioOutboxDirectoryPath_Click(sender As System.Object, e As System.EventArgs) Handles btnOpenAudioOutboxDirectoryPath.Click
        OpenFolderInWindowsExplorer(m_strOutboxRemote)
    End Sub

    Private Sub btnOpenAudioInboxArchiveDirectoryPath_Click(sender As System.Object, e As System.EventArgs) Handles btnOpenAudioInboxArchiveDirectoryPath.Click
        OpenFolderInWindowsExplorer(m_strInboxRemoteArchive)
    End Sub

    Private Sub btnOpenAudioOutboxArchiveDirectoryPath_Click(sender As System.Object, e As System.EventArgs) Handles btnOpenAudioOutboxArchiveDirectoryPath.Click
        OpenFolderInWindowsExplorer(m_strOutboxRemoteArchive)
    End Sub

    ''' <summary>
    ''' Returns True when the folders run out or the job limit is reached, and False when a job
    ''' folder or Working is missing or any file call throws. Each first-level Inbox folder is one
    ''' job, and all of its .wav files at any depth are handled before the limit is checked. Folders
    ''' come in the order GetDirectories returns them, which is not guaranteed to be sorted, so that
    ''' order decides which jobs fall within the limit.
    ''' </summary>
    Private Function F0010_AudioFiles_Inbox_To_Working(strInboxRemoteDirectory As String, strWorkingRemoteDirectory As String, intJobsToCopy As Integer) As Boolean
        Dim strMethodName As String = System.Reflection.MethodBase.GetCurrentMethod().Name.Replace("()", "")
        Dim strError As String = ""

        Try
            'Get the list of first level directories in the Inbox
            Dim DirList As String() = IO.Directory.GetDirectories(m_strInboxRemote)
            Dim JobCounter As Integer = 0

            'Loop through and process the first level directories
            For Each Dir As String In DirList
                ' Both are checked on every pass, so a folder that disappears after the listing is
                ' caught at its turn.
                Dim blnDirectoryExists As Boolean = System.IO.Directory.Exists(Dir)
                Dim blnWorkingDirectoryExists As Boolean = System.IO.Directory.Exists(strWorkingRemoteDirectory)

                If blnDirectoryExists AndAlso blnWorkingDirectoryExists Then
                    'Get the list of all wav files in the directory and subdirectories
                    Dim ChildFileList As String() = IO.Directory.GetFiles(Dir, "*.wav", IO.SearchOption.AllDirectories)
                    Dim ChildFileCount As Integer = 0

                    If ChildFileList.Count > 0 Then
                        For Each File As String In ChildFileList
                            ' A listed file that is gone by its turn is skipped and not counted.
                            If System.IO.File.Exists(File) Then
                                'Get the individual file information
                                Dim strFileNameWithoutExtension As String = IO.Path.GetFileNameWithoutExtension(File)
                                Dim strCurrentFilePath As String = IO.Path.GetDirectoryName(File) 'This is from the original file
                                ' Maps the Inbox path onto the Working path so the job's subfolder
                                ' layout is kept. For example, with Inbox C:\In and Working
                                ' C:\Work, C:\In\Job1\Sub\a.wav gives C:\Work\Job1\Sub. The caller
                                ' passes the configured Inbox that is scanned above, not the Inbox
                                ' text box, so the Replace always finds it.
                                Dim strNewFilePath As String = strCurrentFilePath.Replace(strInboxRemoteDirectory, strWorkingRemoteDirectory) 'This is the new directory

                                'Does directory exist?
                                If Not System.IO.Directory.Exists(strNewFilePath) Then
                                    ' CreateDirectory also makes any missing parent folders, so a
                                    ' deep subfolder is created in one call.
                                    System.IO.Directory.CreateDirectory(strNewFilePath)
                                End If

                                'Create the text file
                                Dim strFilePath As String = strNewFilePath + "\" + strFileNameWithoutExtension + ".txt"
                                Dim strContents As String = "Include transcribed text for " + strFileNameWithoutExtension + ".wav"

                                ' Example: a.wav in C:\In\Job1\Sub gives C:\Work\Job1\Sub\a.txt,
                                ' and an existing file of that name is overwritten. The .txt is
                                ' written before the .wav is moved, so if the move throws, for
                                ' instance because a .wav of that name is already in the target,
                                ' the .txt stays, the .wav stays in the Inbox and the Catch
                                ' returns False.
                                System.IO.File.WriteAllText(strFilePath, strContents)
                                RefreshProgress("File created: " + strFilePath)

                                'Move the wav file
                                System.IO.File.Move(strCurrentFilePath + IO.Path.DirectorySeparatorChar + strFileNameWithoutExtension + ".wav", strNewFilePath + IO.Path.DirectorySeparatorChar + strFileNameWithoutExtension + ".wav")
                                ChildFileCount = ChildFileCount + 1

                            End If
                        Next

                        ' ChildFileCount restarts for each job folder, so this total covers one
                        ' job.
                        RefreshProgress("Total files processed: " & ChildFileCount)

                    Else
                        RefreshProgress("File(s) not found at: " + Dir)
                    End If

                Else
                    If Not blnDirectoryExists Then
                        RefreshProgress("The following directory does not exist: " + Dir + ". Please create the directory, update your configuration, or contact your system administrator.")
                    End If

                    If Not blnWorkingDirectoryExists Then
                        RefreshProgress("The following directory does not exist: " + strWorkingRemoteDirectory + ". Please create the directory, update your configuration, or contact your system administrator.")
                    End If

                    ' Stops the whole run; jobs handled before this one stay in Working.
                    Return False
                End If

                ' A directory with no .wav files still uses up one of the jobs to copy.
                JobCounter = JobCounter + 1

                ' The limit is checked after a job is done, so at least one folder is handled even
                ' when intJobsToCopy is 0. Example: a limit of 2 with folders A, B and C handles A
                ' and B and leaves C.
                If JobCounter >= intJobsToCopy Then
                    Exit For
                End If

            Next

            ' Also reached when the Inbox has no folders, so an empty Inbox counts as success.
            Return True

        Catch ex As Exception
            strError = "Method: " + strMethodName + " :: " + "Error: " + ex.Message
            RefreshProgress(strError)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Moves Inbox job files to the Inbox archive through the core object when the check box is
    ''' set, then writes what the call returned to the log.
    ''' </summary>
    Private Sub F0011_ArchiveFiles_InboxArchive_JobXML(intJobsToCopy As Integer)
        'Archive and move files.
        Try
            Dim blnCopy As Boolean = Me.CheckBoxMoveJobXMLToInboxArchive.Checked
            Dim ArrFileNames As New ArrayList
            Dim strOutputLog As String = ""

            If blnCopy Then
                ' ArrFileNames and strOutputLog go in empty, and whatever the call leaves in them
                ' is written out below.
                m_oCoreAudio.F0030_CoreAudio_MoveFiles(m_strInboxRemote, m_strInboxRemoteArchive, strOutputLog, ArrFileNames, intJobsToCopy, Nothing)

                'Print information about the files moved
                RefreshProgress("============================================== Files Moved ===================================================", False)
                ' RefreshProgress prepends, so the header written first ends up below these
                ' entries: header, then A, then B reads B, A, header from the top.
                For Each strStatus As String In ArrFileNames
                    RefreshProgress(strStatus)
                Next
            End If

            ' Stays empty when the check box is clear, since only the core call can change it.
            If strOutputLog <> "" Then
                'print information about the RunTime
                RefreshProgress("=================================================== Log ================================================", False)
                RefreshProgress(strOutputLog, False)
            End If

            ' Puts a blank line above the block, separating it from the next run.
            RefreshProgress("", False)

            ' AppendText adds to the bottom of the box without touching m_AllText, so the word
            ' disappears at the next RefreshProgress.
            Me.txtStatus.AppendText("Finshed")
        Catch ex As Exception
            ' Errors in this step go to a dialog instead of the log.
            MessageBox.Show("Error : " & ex.Message, "Archiving/Moving files")
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as F0011, but the core call takes Working as its source and the Inbox archive and
    ''' Outbox as destinations, and it runs only when CheckBoxMoveWavToInboxArchive is set.
    ''' </summary>
    Private Sub F0020_MoveFiles_Working_To_Outbox_And_InboxArchive()
        'Archive and move files.
        Try
            Dim blnMoveWavToArchive As Boolean = Me.CheckBoxMoveWavToInboxArchive.Checked
            Dim ArrFileNames As New ArrayList
            Dim strOutputLog As String = ""

            If blnMoveWavToArchive Then
                m_oCoreAudio.MoveFiles_FromWorking(m_strWorkingRemote, m_strInboxRemoteArchive, m_strOutboxRemote, strOutputLog, ArrFileNames)

                'Print information about the files moved
                RefreshProgress("============================================== Files Moved ===================================================", False)
                For Each strStatus As String In ArrFileNames
                    RefreshProgress(strStatus)
                Next
            End If

            If strOutputLog <> "" Then
                'print information about the RunTime
                RefreshProgress("=================================================== Log ================================================", False)
                RefreshProgress(strOutputLog, False)
            End If

            RefreshProgress("", False)

            Me.txtStatus.AppendText("Finshed")
        Catch ex As Exception
            MessageBox.Show("Error : " & ex.Message, "Archiving/Moving files")
        End Try
    End Sub

    'Clean up the directories (Deletes old files)
    Private Sub F0030_Archive_CleanUp()
        Try
            Dim blnClearArchiveInbox As Boolean = Me.CheckBoxArchiveInboxCleanUp.Checked
            Dim blnClearArchiveOutbox As Boolean = Me.CheckBoxArchiveOutboxCleanUp.Checked
            ' The headers below print these day counts after the core call returns.
            Dim intArchiveInboxCleanUpDays As Integer = 0
            Dim intArchiveOutboxCleanUpDays As Integer = 0
            Dim ArrFileNames As New ArrayList
            Dim strOutputLog As String = ""

            If blnClearArchiveInbox Then
                m_oCoreAudio.F0035_CoreAudio_ArchiveCleanUpDays(m_strInboxRemoteArchive, intArchiveInboxCleanUpDays, ArrFileNames)

                'Print information about the files moved
                RefreshProgress("========================================= Inbox Archive Clean Up Days (" + intArchiveInboxCleanUpDays.ToString + ") =================================", False)
                For Each strStatus As String In ArrFileNames
                    RefreshProgress(strStatus)
                Next
            End If

            If blnClearArchiveOutbox Then
                m_oCoreAudio.F0035_CoreAudio_ArchiveCleanUpDays(m_strOutboxRemoteArchive, intArchiveOutboxCleanUpDays, ArrFileNames)

                'Print information about the files moved
                RefreshProgress("=================================== Outbox Archive Clean Up Days (" + intArchiveOutboxCleanUpDays.ToString + ") ====================================", False)
                For Each strStatus As String In ArrFileNames
                    RefreshProgress(strStatus)
                Next
            End If

            If strOutputLog <> "" Then
                'print information about the RunTime
                RefreshProgress("=================================================== Log ================================================", False)
                RefreshProgress(strOutputLog, False)
            End If

            RefreshProgress("", False)

            Me.txtStatus.AppendText("Finshed")
        Catch ex As Exception
            MessageBox.Show("Error : " & ex.Message, "Archiving/Moving files")
        End Try
    End Sub

    'Creates an individual directory if needed
    Private Function CreateBoxDirectory(strPath As String, ByRef oPictureBox As PictureBox) As Boolean
        ' Returns True when the folder exists at the end, and strError only picks the log message.
        ' The picture box changes only on the create path.
        Try
            Dim strError As String = ""
            Dim intErrorNumber As Short = 0

            'Does the directory currently exist?
            If System.IO.Directory.Exists(strPath) Then
                ' An existing folder returns at once and leaves the picture box as it is.
                RefreshProgress("Directory Exists.")
                Return True
            End If

            'If not, attempt to create the directory
            If Not System.IO.Directory.Exists(strPath) Then
                ' Reports failure through intErrorNumber and strError, which start as 0 and empty.
                oUtilities.CreateDirectory3(strPath, intErrorNumber, strError)
            End If

            If strError.Length = 0 Then
                RefreshProgress("Directory Created.")
            Else
                RefreshProgress("Directory could not be created. Error: " + strError + ".")
            End If

            'Final check
            If System.IO.Directory.Exists(strPath) Then
                ' The final Exists call, not strError, decides both the image and the result.
                oPictureBox.Image = My.Resources.DirectoryExists
                Return True
            Else
                oPictureBox.Image = My.Resources.DirectoryDoesNotExist
                Return False
            End If

        Catch ex As Exception
            ' An exception returns False and leaves the picture unchanged.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Counts first-level folders in all five locations and writes them to the count boxes and the
    ''' log.
    ''' </summary>
    Private Sub CountInboxWorkingJobs()
        Dim strError As String = ""
        Dim strMethodName As String = System.Reflection.MethodBase.GetCurrentMethod().Name.Replace("()", "")

        Try
            'Assumes each directory at the root of the path represents a job
            Dim InboxDirList As String() = IO.Directory.GetDirectories(m_strInboxRemote)
            ' All five listings run before any box is written, so one missing folder throws here
            ' and every count keeps its old value.
            Dim WorkingDirlist As String() = IO.Directory.GetDirectories(m_strWorkingRemote)
            Dim OutboxDirlist As String() = IO.Directory.GetDirectories(m_strOutboxRemote)
            Dim OutboxArchiveDirectoryList As String() = IO.Directory.GetDirectories(m_strOutboxRemoteArchive)
            Dim InboxArchiveDirectoryList As String() = IO.Directory.GetDirectories(m_strInboxRemoteArchive)
            Dim intInboxJobs As Integer = InboxDirList.Count
            Dim intWorkingJobs As Integer = WorkingDirlist.Count
            Dim intOutboxJobs As Integer = OutboxDirlist.Count
            Dim intOutboxArchiveJobs As Integer = OutboxArchiveDirectoryList.Count
            Dim intInboxArchiveJobs As Integer = InboxArchiveDirectoryList.Count

            TextBoxInboxJobs.Text = intInboxJobs.ToString
            ' Setting the copy count to the full Inbox count means a run straight after a recount
            ' takes every job.
            TextBoxInboxJobsToCopy.Text = intInboxJobs.ToString
            ' Entries appear newest first, so the Inbox line ends up at the bottom of this group.
            RefreshProgress("Inbox Jobs = " & intInboxJobs & ".")

            TextBoxWorkingJobs.Text = intWorkingJobs.ToString
            RefreshProgress("Working Jobs = " & intWorkingJobs & ".")

            TextBoxOutboxJobs.Text = intOutboxJobs.ToString
            RefreshProgress("Outbox Jobs = " & intOutboxJobs & ".")

            TextBoxOutboxArchiveJobs.Text = intOutboxArchiveJobs.ToString
            RefreshProgress("Outbox Archive Jobs = " & intOutboxArchiveJobs & ".")

            TextBoxInboxArchiveJobs.Text = intInboxArchiveJobs.ToString
            RefreshProgress("Inbox Archive Jobs = " & intInboxArchiveJobs & ".")


        Catch ex As Exception
            strError = "Method: " + strMethodName + " :: " + "Error: " + ex.Message
            RefreshProgress(strError)

        End Try
    End Sub

    Private Sub JobsToCopySetToOne()
        Dim strError As String = ""
        Dim strMethodName As String = System.Reflection.MethodBase.GetCurrentMethod().Name.Replace("()", "")

        Try
            TextBoxInboxJobsToCopy.Text = "1"
        Catch ex As Exception
            strError = "Method: " + strMethodName + " :: " + "Error: " + ex.Message
            RefreshProgress(strError)

        End Try
    End Sub

    ''' <summary>
    ''' Example: with an Inbox count of 3, a box holding 2 becomes 3; a box holding 3 gets a refusal
    ''' dialog; text such as "x", or an empty Inbox count, resets the box to 1.
    ''' </summary>
    Private Sub JobsToCopyIncrimentOne()
        Dim strError As String = ""
        Dim strMethodName As String = System.Reflection.MethodBase.GetCurrentMethod().Name.Replace("()", "")
        Dim strJobsToCopy As String

        Try
            'Incriment the value in the text box but
            'Don't allow the value to increment greater
            'than the total number of Inbox jobs and
            'Don't allow any other data value in the
            'field except an integer that represents
            'the number of jobs to copy from the Inbox.

            strJobsToCopy = TextBoxInboxJobsToCopy.Text 'The value to increment

            Try
                Dim intInboxJobsToCopy As Integer = CInt(strJobsToCopy) 'Current value to incriment
                Dim intInboxJobs As Integer = CInt(TextBoxInboxJobs.Text) 'Total number of Inbox jobs

                If intInboxJobsToCopy >= intInboxJobs Then
                    MessageBox.Show("You cannot add more jobs than the number of jobs in the Inbox.", "Cannot Add Another Job to Copy", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    intInboxJobsToCopy = intInboxJobsToCopy + 1
                    ' The Integer is turned into text by implicit conversion.
                    TextBoxInboxJobsToCopy.Text = intInboxJobsToCopy
                End If

            Catch exCInt As Exception
                ' Any value that CInt rejects, in either box, lands here.
                TextBoxInboxJobsToCopy.Text = "1"
            End Try


        Catch ex As Exception
            strError = "Method: " + strMethodName + " :: " + "Error: " + ex.Message
            RefreshProgress(strError)

        End Try
    End Sub
    ''' <summary>
    ''' The folder is checked first, so a missing path gets a dialog instead of a launch.
    ''' </summary>
    Private Sub OpenFolderInWindowsExplorer(strDirectory As String)
        If System.IO.Directory.Exists(strDirectory) Then
            Dim oUtilities = New xmlLegal.Utilities.Core.Utilities
            oUtilities.LaunchWindowsExplorer(strDirectory)
            oUtilities = Nothing
        Else
            MessageBox.Show("Directory does not exist: " + strDirectory + ".", "Directory Does Not Exist", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
    End Sub
    Private Sub AudioGetFiles()
        Try
            'Get DocumentKey, MRN, PatientName
            Dim strDocumentKeyName As String = "DocumentKey"
            Dim strPatientNameName As String = "PatientName"
            Dim strMRNName As String = "MRN"
            Dim strAudioFilesName As String = "AudioFiles"
            Dim strNameSpace01 As String = "http://www.xmllegal.org/Schema/Medical/Surgery/OperativeNote/Test01/BuildingBlocks/AudioFiles/02/"
            Dim strUserName As String = "UserName"
            Dim strPassword As String = "Password"
            Dim blnLive As String = "Live"
            Dim strTest As String = "0"
            Dim strDocumentKey As String = String.Empty

        Catch ex As Exception
            MessageBox.Show(Me, "Unexpected error in cmdAudioGetFiles_Click: " + ex.Message + vbCrLf + vbCrLf + ex.StackTrace, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Prepends one entry to m_AllText and shows the whole log in txtStatus. blnIncludeLineFeed
    ''' picks two line breaks after the entry or one, and blnIncludeDateTime puts today's date and
    ''' time in front. Example: "Done" with the defaults becomes the date, the time, ": Done" and a
    ''' blank line.
    ''' </summary>
    Private Sub RefreshProgress(strProgress As String, Optional blnIncludeDateTime As Boolean = True, Optional blnIncludeLineFeed As Boolean = True, Optional blnSaveLog As Boolean = False, Optional strFileSuffix As String = "")
        Try
            Dim strLineFeed As String = ""

            If blnIncludeLineFeed Then
                strLineFeed = vbCrLf + vbCrLf
            Else
                strLineFeed = vbCrLf
            End If

            If blnIncludeDateTime Then
                m_AllText = Today & " " & TimeOfDay & ": " & strProgress & strLineFeed & m_AllText
            Else
                m_AllText = strProgress & strLineFeed & m_AllText
            End If

            Try
                ' Every call rewrites the whole box, so the cost grows with the length of the log.
                Me.txtStatus.Text = m_AllText
            Catch exTextBox As Exception
                'Probably exceeded the TextBox capacity and will start to overwrite with the error message
                m_AllText = ""
                ' The log is replaced by this one line, so all earlier entries are lost.
                m_AllText = "Deleted Due to Error: " & exTextBox.Message
            End Try

            ' Refresh repaints at once, so progress shows while a long loop on this thread keeps
            ' it busy.
            Me.Refresh()
            Me.Show()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Turns StatusChanged events into timestamped log entries.
    ''' </summary>
    Private Sub WriteLogOnStatusChanged(ByVal StatusText As String)
        RefreshProgress(StatusText)
    End Sub


End Class
