''' <summary>
''' CoreAudio.Core's three members on their own.
''' </summary>
Public Class CoreAudioTests
    Inherits TempFolderTest

    <Fact>
    Public Sub MoveFiles_MovesTheFirstJobsInListedOrder_WithTheirLayout()
        ' Each job gets a top-level xml and a wav one folder down, so each moved job adds two
        ' "File moved" lines and shows whether the sub layout is kept.
        For Each strJob As String In {"A", "B", "C"}
            MakeFile("Source/" + strJob + "/" + strJob + ".xml")
            MakeFile("Source/" + strJob + "/sub/" + strJob + ".wav")
        Next
        ' The expected jobs are read in GetDirectories order rather than assumed to be A and B,
        ' because the method takes the first jobs in that same order.
        Dim strJobs As String() = Directory.GetDirectories("Source")
        Dim ArrFileNames As New ArrayList
        Dim strOutputLog As String = ""

        ' Nothing as the pattern means every file; 2 jobs times 2 files gives the 4 entries
        ' checked below.
        Call New Core().F0030_CoreAudio_MoveFiles("Source", "Destination", strOutputLog, ArrFileNames, 2, Nothing)

        Assert.Equal("", strOutputLog)
        Assert.Equal(4, ArrFileNames.Count)
        For Each strJob As String In {Path.GetFileName(strJobs(0)), Path.GetFileName(strJobs(1))}
            Assert.True(File.Exists("Destination/" + strJob + "/" + strJob + ".xml"))
            Assert.True(File.Exists("Destination/" + strJob + "/sub/" + strJob + ".wav"))
        Next
        Assert.Equal({strJobs(2)}, Directory.GetDirectories("Source"))
    End Sub

    <Fact>
    Public Sub BothMoves_ReportAMissingFolderInTheLog()
        Dim oCore As New Core
        Dim strOutputLog As String = ""

        ' A missing source makes GetDirectories throw inside the Try, so the message lands in the
        ' log; the second call assigns the log again rather than appending to it.
        oCore.F0030_CoreAudio_MoveFiles("Missing", "Destination", strOutputLog, New ArrayList, 1, Nothing)
        Assert.StartsWith("Method: F0030_CoreAudio_MoveFiles :: Error: ", strOutputLog)

        oCore.MoveFiles_FromWorking("Missing", "InboxArchive", "Outbox", strOutputLog, New ArrayList)
        Assert.StartsWith("Method: MoveFiles_FromWorking :: Error: ", strOutputLog)
    End Sub

    <Fact>
    Public Sub ArchiveCleanUpDays_DeletesFilesOlderThanTheDays_AndZeroDeletesAll()
        MakeFile("Archive/Job1/Old.wav")
        MakeFile("Archive/Job1/New.wav")
        ' Old is 8 days old against a limit of 7, so only it falls before Now minus 7 days.
        File.SetLastWriteTime("Archive/Job1/Old.wav", Now.AddDays(-8))
        Dim oCore As New Core
        Dim ArrFileNames As New ArrayList

        oCore.F0035_CoreAudio_ArchiveCleanUpDays("Archive", 7, ArrFileNames)
        Assert.Equal({"File deleted: " + Path.Combine("Archive", "Job1", "Old.wav")}, ArrFileNames.ToArray())
        Assert.True(File.Exists("Archive/Job1/New.wav"))

        ' Zero deletes regardless of age; ArrFileNames still holds the first call's entry, hence a
        ' count of 2.
        oCore.F0035_CoreAudio_ArchiveCleanUpDays("Archive", 0, ArrFileNames)
        Assert.Empty(Directory.GetFiles("Archive", "*", SearchOption.AllDirectories))
        Assert.Equal(2, ArrFileNames.Count)
    End Sub
End Class
