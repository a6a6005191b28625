<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a new temporary folder made the current directory, so the relative folders of
''' the test App.config (Inbox, Working, Outbox, InboxArchive, OutboxArchive) lie inside it.
''' </summary>
Public MustInherit Class TempFolderTest
    Implements IDisposable

    ''' <summary>
    ''' Captured by the field initialiser, which runs before the constructor body changes the
    ''' current directory, so Dispose can go back to it.
    ''' </summary>
    Private ReadOnly m_strStartDirectory As String = Environment.CurrentDirectory
    ''' <summary>
    ''' A random name under the temporary folder, so each test starts from an empty root that no
    ''' other run shares.
    ''' </summary>
    Protected ReadOnly m_strRoot As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(m_strRoot)
        ' From here on every relative path in the tests, and the relative folders of the test
        ' App.config, resolve inside the root.
        Environment.CurrentDirectory = m_strRoot
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        ' The root is released as the current directory first, so the recursive Delete can remove
        ' it.
        Environment.CurrentDirectory = m_strStartDirectory
        Directory.Delete(m_strRoot, True)
    End Sub

    Protected Shared Sub MakeFolders(ParamArray strFolders() As String)
        For Each strFolder As String In strFolders
            Directory.CreateDirectory(strFolder)
        Next
    End Sub

    ''' <summary>
    ''' Parent folders are made first, so a path such as Inbox/Job1/part/Second.wav needs no
    ''' separate MakeFolders call; the default text leaves an empty file.
    ''' </summary>
    Protected Shared Sub MakeFile(strPath As String, Optional strText As String = "")
        Directory.CreateDirectory(Path.GetDirectoryName(strPath))
        File.WriteAllText(strPath, strText)
    End Sub
End Class

''' <summary>
''' Drives the real form through its own buttons. Every test makes the folders exist where the form
''' would otherwise stop on a message box.
''' </summary>
Public Class FormTests
    Inherits TempFolderTest

    Private m_oForm As frmAudioFile
    ''' <summary>
    ''' Kept inside the root, so the base Dispose deletes it with everything else.
    ''' </summary>
    Private ReadOnly m_strStubLog As String = Path.Combine(m_strRoot, "stub.log")

    Public Overrides Sub Dispose()
        ' The form is closed before the base class deletes the folders it shows, and STUB_LOG is
        ' cleared so a later test does not inherit it.
        If m_oForm IsNot Nothing Then m_oForm.Dispose()
        Environment.SetEnvironmentVariable("STUB_LOG", Nothing)
        MyBase.Dispose()
    End Sub

    Private Function StartForm() As frmAudioFile
        m_oForm = New frmAudioFile
        m_oForm.Show()
        Return m_oForm
    End Function

    Private Shared Sub MakeAllFolders()
        MakeFolders("Inbox", "Working", "Outbox", "InboxArchive", "OutboxArchive")
    End Sub

    Private Shared Sub ClickOn(oControl As Control)
        ' PictureBox has no PerformClick, so the protected OnClick is found through reflection and
        ' invoked with empty event arguments, raising the same Click event a user click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oControl, {EventArgs.Empty})
    End Sub

    ' The red X has its red stroke through the centre; the green mark leaves the centre clear.
    Private Shared Function IsRedX(oPictureBox As PictureBox) As Boolean
        Return CType(oPictureBox.Image, Drawing.Bitmap).GetPixel(7, 7).R = 220
    End Function

    ' The stand-ins in stubs/ write what they were handed to the file that STUB_LOG names.
    Private Function StubLogOnceItHas(strExpected As String) As String
        ' The launched process writes its log on its own schedule, so the file is polled up to 100
        ' times at 100 ms, about ten seconds, until it holds the expected text.
        For intTry As Integer = 1 To 100
            If File.Exists(m_strStubLog) AndAlso File.ReadAllText(m_strStubLog).Contains(strExpected) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' Whatever is there is returned, or an empty string if nothing was written, so a timeout
        ' shows up as a failing Contains rather than an exception.
        Return If(File.Exists(m_strStubLog), File.ReadAllText(m_strStubLog), "")
    End Function

    <Fact>
    Public Sub Start_ShowsPathsIndicatorsAndCounts()
        MakeAllFolders()
        ' Two jobs in Inbox and one in Working give distinct counts for the checks below.
        MakeFolders("Inbox/Job1", "Inbox/Job2", "Working/Job3")

        Dim f As frmAudioFile = StartForm()

        ' The boxes show the paths exactly as configured, relative, with the Working path shown
        ' twice.
        Assert.Equal({"Inbox", "Working", "Working", "Outbox", "InboxArchive", "OutboxArchive"},
                     {f.txtAudioInboxDirectoryPath.Text, f.txtAudioWorkingDirectoryPath1.Text, f.txtAudioWorkingDirectoryPath2.Text,
                      f.txtAudioOutboxDirectoryPath.Text, f.txtAudioInboxArchiveDirectoryPath.Text, f.txtAudioOutboxArchiveDirectoryPath.Text})
        For Each oPictureBox As PictureBox In {f.PictureBoxInboxExists, f.PictureBoxWorkingExists1, f.PictureBoxWorkingExists2,
                                               f.PictureBoxOutboxExists, f.PictureBoxInboxArchiveExists, f.PictureBoxOutboxArchiveExists}
            Assert.False(IsRedX(oPictureBox))
        Next
        ' The order is Inbox jobs, jobs to copy, Working, Outbox, Inbox Archive and Outbox
        ' Archive; jobs to copy starts at the Inbox count of 2.
        Assert.Equal({"2", "2", "1", "0", "0", "0"},
                     {f.TextBoxInboxJobs.Text, f.TextBoxInboxJobsToCopy.Text, f.TextBoxWorkingJobs.Text,
                      f.TextBoxOutboxJobs.Text, f.TextBoxInboxArchiveJobs.Text, f.TextBoxOutboxArchiveJobs.Text})
        Assert.Contains("Inbox Jobs = 2.", f.txtStatus.Text)
        Assert.Contains("Working Jobs = 1.", f.txtStatus.Text)
    End Sub

    <Fact>
    Public Sub RedX_CreatesTheFolder_AndTheWorkingIndicatorsFollowEachOther()
        ' Working and Outbox are left missing, so their indicators start as red X.
        MakeFolders("Inbox", "InboxArchive", "OutboxArchive")
        Dim f As frmAudioFile = StartForm()
        Assert.True(IsRedX(f.PictureBoxOutboxExists))
        Assert.True(IsRedX(f.PictureBoxWorkingExists1))

        ClickOn(f.PictureBoxOutboxExists)
        Assert.True(Directory.Exists("Outbox"))
        Assert.False(IsRedX(f.PictureBoxOutboxExists))
        Assert.Contains("Directory Created.", f.txtStatus.Text)

        ' The second Working indicator is clicked, yet the first must turn green too, since both
        ' show the same folder.
        ClickOn(f.PictureBoxWorkingExists2)
        Assert.True(Directory.Exists("Working"))
        Assert.False(IsRedX(f.PictureBoxWorkingExists2))
        Assert.False(IsRedX(f.PictureBoxWorkingExists1))
    End Sub

    <Fact>
    Public Sub RedX_OnAnExistingFolderOrAPathThatCannotBeCreated()
        MakeFolders("Inbox", "Working", "InboxArchive", "OutboxArchive")
        ' With a file holding the Outbox path the folder cannot be created, so the status reports
        ' the error and the indicator stays red.
        File.WriteAllText("Outbox", "") ' a file where the Outbox folder should be
        Dim f As frmAudioFile = StartForm()

        ClickOn(f.PictureBoxOutboxExists)
        Assert.Contains("Directory could not be created. Error: ", f.txtStatus.Text)
        Assert.True(IsRedX(f.PictureBoxOutboxExists))

        ClickOn(f.PictureBoxInboxExists)
        ' The newest status entry comes first and starts with today's date, so the first non-empty
        ' line carries the "Directory Exists." message.
        Assert.StartsWith(Today & " ", f.txtStatus.Text)
        Assert.Contains(": Directory Exists.", f.txtStatus.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)(0))
    End Sub

    <Fact>
    Public Sub JobsToCopy_OnePlusNotANumberAndRefresh()
        MakeAllFolders()
        MakeFolders("Inbox/Job1", "Inbox/Job2", "Inbox/Job3")
        Dim f As frmAudioFile = StartForm()
        ' Jobs to copy starts at the Inbox count, here 3.
        Assert.Equal("3", f.TextBoxInboxJobsToCopy.Text)

        f.ButtonInboxJobsToCopySetToOne.PerformClick()
        Assert.Equal("1", f.TextBoxInboxJobsToCopy.Text)
        f.ButtonInboxJobsToCopyAddOne.PerformClick()
        f.ButtonInboxJobsToCopyAddOne.PerformClick()
        Assert.Equal("3", f.TextBoxInboxJobsToCopy.Text)

        ' Text that is not a number makes Add One restart the count at 1 rather than failing.
        f.TextBoxInboxJobsToCopy.Text = "two"
        f.ButtonInboxJobsToCopyAddOne.PerformClick()
        Assert.Equal("1", f.TextBoxInboxJobsToCopy.Text)

        MakeFolders("Inbox/Job4", "Outbox/Job5")
        ' Refresh recounts every folder and resets jobs to copy to the new Inbox count of 4.
        f.ButtonRefreshJobCounts.PerformClick()
        Assert.Equal({"4", "4", "1"}, {f.TextBoxInboxJobs.Text, f.TextBoxInboxJobsToCopy.Text, f.TextBoxOutboxJobs.Text})
    End Sub

    <Fact>
    Public Sub CreateWorkingFiles_MovesTheWavFilesAndArchivesTheJobXml()
        MakeAllFolders()
        For Each strJob As String In {"Job1", "Job2"}
            MakeFile("Inbox/" + strJob + "/Dictation.wav", "audio")
            MakeFile("Inbox/" + strJob + "/part/Second.wav", "audio")
            MakeFile("Inbox/" + strJob + "/" + strJob + ".xml", "<job/>")
        Next
        ' Jobs are read in GetDirectories order because that order decides which job counts as
        ' first.
        Dim strJobs As String() = Directory.GetDirectories("Inbox")
        Dim strFirst As String = Path.GetFileName(strJobs(0))
        Dim strSecond As String = Path.GetFileName(strJobs(1))
        Dim f As frmAudioFile = StartForm()

        ' Only the first listed job is moved, so the second must stay untouched in Inbox.
        f.ButtonInboxJobsToCopySetToOne.PerformClick()
        f.ButtonCreateWorkingFiles.PerformClick()

        Assert.Equal("audio", File.ReadAllText("Working/" + strFirst + "/Dictation.wav"))
        ' Each wav, including the one in a subfolder, gets a txt beside it in Working whose text
        ' names that wav.
        Assert.Equal("Include transcribed text for Dictation.wav", File.ReadAllText("Working/" + strFirst + "/Dictation.txt"))
        Assert.True(File.Exists("Working/" + strFirst + "/part/Second.wav"))
        Assert.Equal("Include transcribed text for Second.wav", File.ReadAllText("Working/" + strFirst + "/part/Second.txt"))
        ' The job xml goes to InboxArchive under its job folder, and the emptied Inbox job folder
        ' is gone.
        Assert.Equal("<job/>", File.ReadAllText("InboxArchive/" + strFirst + "/" + strFirst + ".xml"))
        Assert.False(Directory.Exists("Inbox/" + strFirst))
        Assert.True(File.Exists("Inbox/" + strSecond + "/part/Second.wav"))
        Assert.Contains("File moved: ", f.txtStatus.Text)
        ' Afterwards one job is left in Inbox, one is in Working and one is in Inbox Archive.
        Assert.Equal({"1", "1", "1"}, {f.TextBoxInboxJobs.Text, f.TextBoxWorkingJobs.Text, f.TextBoxInboxArchiveJobs.Text})
    End Sub

    ''' <summary>
    ''' 9 is capped at the 3 Inbox jobs; 0 still moves one job, since at least one job is always
    ''' handled.
    ''' </summary>
    <Theory>
    <InlineData("9", 3)>
    <InlineData("0", 1)>
    Public Sub CreateWorkingFiles_CapsToCopyAtTheInboxCount_AndHandlesAtLeastOneJob(strToCopy As String, intJobsMoved As Integer)
        MakeAllFolders()
        For Each strJob As String In {"Job1", "Job2", "Job3"}
            MakeFile("Inbox/" + strJob + "/Dictation.wav")
            MakeFile("Inbox/" + strJob + "/" + strJob + ".xml")
        Next
        Dim f As frmAudioFile = StartForm()

        f.TextBoxInboxJobsToCopy.Text = strToCopy
        f.ButtonCreateWorkingFiles.PerformClick()

        Assert.Equal(intJobsMoved, Directory.GetDirectories("Working").Length)
        Assert.Equal(intJobsMoved, Directory.GetDirectories("InboxArchive").Length)
        Assert.Equal(3 - intJobsMoved, Directory.GetDirectories("Inbox").Length)
    End Sub

    <Fact>
    Public Sub CreateWorkingFiles_ToCopyNotANumber_StopsAndMovesNothing()
        MakeAllFolders()
        MakeFile("Inbox/Job1/Dictation.wav")
        Dim f As frmAudioFile = StartForm()

        ' A jobs-to-copy value that is not a number stops the step before any file is moved.
        f.TextBoxInboxJobsToCopy.Text = "x"
        f.ButtonCreateWorkingFiles.PerformClick()

        Assert.Contains("Process stopped.  No files were moved.", f.txtStatus.Text)
        Assert.True(File.Exists("Inbox/Job1/Dictation.wav"))
    End Sub

    <Fact>
    Public Sub CreateWorkingFiles_UsesTheConfiguredInbox_WhenTheInboxBoxIsEdited()
        MakeAllFolders()
        MakeFolders("Elsewhere")
        MakeFile("Inbox/Job1/Dictation.wav")
        Dim f As frmAudioFile = StartForm()

        ' Only the text box changes, so the wav found in Working shows that the configured Inbox,
        ' not the edited box, is read.
        f.txtAudioInboxDirectoryPath.Text = "Elsewhere"
        f.ButtonCreateWorkingFiles.PerformClick()

        Assert.True(File.Exists("Working/Job1/Dictation.wav"))
        Assert.True(File.Exists("Working/Job1/Dictation.txt"))
    End Sub

    <Fact>
    Public Sub CreateWorkingFiles_LogsAJobWithoutWavFiles_AndStillArchivesIt()
        MakeAllFolders()
        ' A job holding only its xml is logged as having no files, yet its xml still reaches
        ' InboxArchive.
        MakeFile("Inbox/Job1/Job1.xml")
        Dim f As frmAudioFile = StartForm()

        f.ButtonCreateWorkingFiles.PerformClick()

        Assert.Contains("File(s) not found at: " + Path.Combine("Inbox", "Job1"), f.txtStatus.Text)
        Assert.Empty(Directory.GetDirectories("Working"))
        Assert.True(File.Exists("InboxArchive/Job1/Job1.xml"))
    End Sub

    <Fact>
    Public Sub UntickedBoxes_ArchiveAndMoveNothing()
        MakeAllFolders()
        MakeFile("Inbox/Job1/Dictation.wav")
        MakeFile("Inbox/Job1/Job1.xml")
        MakeFile("Working/Job2/Dictation.wav")
        MakeFile("Working/Job2/Dictation.txt")
        Dim f As frmAudioFile = StartForm()
        ' With both boxes unticked the wav still moves from Inbox to Working, but the xml stays in
        ' Inbox and the Working job is not moved on.
        f.CheckBoxMoveJobXMLToInboxArchive.Checked = False
        f.CheckBoxMoveWavToInboxArchive.Checked = False

        f.ButtonCreateWorkingFiles.PerformClick()
        f.ButtonMoveWorkingFilesToOutbox.PerformClick()

        Assert.True(File.Exists("Working/Job1/Dictation.wav"))
        Assert.True(File.Exists("Inbox/Job1/Job1.xml"))
        Assert.True(File.Exists("Working/Job2/Dictation.wav"))
        Assert.True(File.Exists("Working/Job2/Dictation.txt"))
        ' Neither InboxArchive nor Outbox gets any file or folder.
        Assert.Empty(Directory.GetFileSystemEntries("InboxArchive"))
        Assert.Empty(Directory.GetFileSystemEntries("Outbox"))
    End Sub

    <Fact>
    Public Sub MoveWorkingFilesToOutbox_SplitsWavAndText()
        MakeAllFolders()
        MakeFile("Working/Job1/Dictation.wav", "audio")
        MakeFile("Working/Job1/Dictation.txt", "text")
        Dim f As frmAudioFile = StartForm()

        ' The wav goes back to InboxArchive and every other file goes to Outbox, both under the
        ' same job folder.
        f.ButtonMoveWorkingFilesToOutbox.PerformClick()

        Assert.Equal("audio", File.ReadAllText("InboxArchive/Job1/Dictation.wav"))
        Assert.Equal("text", File.ReadAllText("Outbox/Job1/Dictation.txt"))
        Assert.False(Directory.Exists("Working/Job1"))
        Assert.Contains("File moved: ", f.txtStatus.Text)
        ' Afterwards Working is empty and the job is counted once in Outbox and once in Inbox
        ' Archive.
        Assert.Equal({"0", "1", "1"}, {f.TextBoxWorkingJobs.Text, f.TextBoxOutboxJobs.Text, f.TextBoxInboxArchiveJobs.Text})
    End Sub

    <Fact>
    Public Sub Clear_LeavesOnlyTheBlankEntry()
        MakeAllFolders()
        Dim f As frmAudioFile = StartForm()
        Assert.Contains("Inbox Jobs = 0.", f.txtStatus.Text)

        ' Clearing leaves two line breaks, the blank entry, rather than an empty box.
        f.btnClearStatus.PerformClick()

        Assert.Equal(vbCrLf + vbCrLf, f.txtStatus.Text)
    End Sub

    <Fact>
    Public Sub OpenInNotepad_HandsTheLogToNotepad()
        MakeAllFolders()
        ' Set before the form starts, so the notepad.exe the form launches inherits it.
        Environment.SetEnvironmentVariable("STUB_LOG", m_strStubLog)
        Dim f As frmAudioFile = StartForm()

        f.ButtonOpenLogInNotepad.PerformClick()

        ' Inbox Archive Jobs is the last count line written at start-up, so waiting for it means
        ' the whole log has arrived.
        Dim strLog As String = StubLogOnceItHas("Inbox Archive Jobs = 0.")
        Assert.Contains("notepad.exe ", strLog)
        Assert.Contains("Inbox Archive Jobs = 0.", strLog)
    End Sub

    <Fact>
    Public Sub OpenFolder_HandsTheFolderToExplorer()
        MakeAllFolders()
        MakeFolders("Outbox/Job1")
        Environment.SetEnvironmentVariable("STUB_LOG", m_strStubLog)
        Dim f As frmAudioFile = StartForm()

        f.btnOpenAudioOutboxDirectoryPath.PerformClick()

        Dim strLog As String = StubLogOnceItHas("Job1")
        ' The log must name explorer.exe with the relative Outbox path, followed on the next line
        ' by Job1.
        Assert.Contains("explorer.exe Outbox" + vbLf + "Job1", strLog)
    End Sub
End Class
