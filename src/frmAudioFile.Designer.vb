<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAudioFile
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAudioFile))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3MergeOutboxFilesWithDocument = New System.Windows.Forms.GroupBox()
        Me.ButtonSendOutboxFiles = New System.Windows.Forms.Button()
        Me.GroupBox4CleanArchiveFolders = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxOutboxArchiveJobs = New System.Windows.Forms.TextBox()
        Me.TextBoxInboxArchiveJobs = New System.Windows.Forms.TextBox()
        Me.PictureBoxOutboxArchiveExists = New System.Windows.Forms.PictureBox()
        Me.txtAudioOutboxArchiveDirectoryPath = New System.Windows.Forms.TextBox()
        Me.btnOpenAudioOutboxArchiveDirectoryPath = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBoxInboxArchiveExists = New System.Windows.Forms.PictureBox()
        Me.txtAudioInboxArchiveDirectoryPath = New System.Windows.Forms.TextBox()
        Me.btnOpenAudioInboxArchiveDirectoryPath = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBoxArchiveOutboxCleanUp = New System.Windows.Forms.CheckBox()
        Me.LabelArchiveOutboxInstructions = New System.Windows.Forms.Label()
        Me.txtArchiveOutboxCleanUpDays = New System.Windows.Forms.TextBox()
        Me.LabelArchiveOutboxDays = New System.Windows.Forms.Label()
        Me.ButtonCleanArchives = New System.Windows.Forms.Button()
        Me.CheckBoxArchiveInboxCleanUp = New System.Windows.Forms.CheckBox()
        Me.LabelArchiveInboxInstructions = New System.Windows.Forms.Label()
        Me.txtArchiveInboxCleanUpDays = New System.Windows.Forms.TextBox()
        Me.LabelArchiveInboxDays = New System.Windows.Forms.Label()
        Me.GroupBox1CreateTextFilesFromAudio = New System.Windows.Forms.GroupBox()
        Me.ButtonRefreshJobCounts = New System.Windows.Forms.Button()
        Me.ButtonInboxJobsToCopyAddOne = New System.Windows.Forms.Button()
        Me.ButtonInboxJobsToCopySetToOne = New System.Windows.Forms.Button()
        Me.LabelInboxJobsToCopy = New System.Windows.Forms.Label()
        Me.TextBoxInboxJobsToCopy = New System.Windows.Forms.TextBox()
        Me.LabelInboxJobs = New System.Windows.Forms.Label()
        Me.TextBoxInboxJobs = New System.Windows.Forms.TextBox()
        Me.PictureBoxWorkingExists1 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxInboxExists = New System.Windows.Forms.PictureBox()
        Me.txtAudioWorkingDirectoryPath1 = New System.Windows.Forms.TextBox()
        Me.btnOpenAudioWorkingDirectoryPath1 = New System.Windows.Forms.Button()
        Me.LabelWorkingDirectory = New System.Windows.Forms.Label()
        Me.CheckBoxMoveJobXMLToInboxArchive = New System.Windows.Forms.CheckBox()
        Me.txtAudioInboxDirectoryPath = New System.Windows.Forms.TextBox()
        Me.btnOpenAudioInboxDirectoryPath = New System.Windows.Forms.Button()
        Me.LabelInboxDirectory = New System.Windows.Forms.Label()
        Me.ButtonCreateWorkingFiles = New System.Windows.Forms.Button()
        Me.GroupBox2MoveWorkingToOutbox = New System.Windows.Forms.GroupBox()
        Me.TextBoxOutboxJobs = New System.Windows.Forms.TextBox()
        Me.LabelWorkingJobs = New System.Windows.Forms.Label()
        Me.TextBoxWorkingJobs = New System.Windows.Forms.TextBox()
        Me.CheckBoxMoveWavToInboxArchive = New System.Windows.Forms.CheckBox()
        Me.PictureBoxWorkingExists2 = New System.Windows.Forms.PictureBox()
        Me.txtAudioWorkingDirectoryPath2 = New System.Windows.Forms.TextBox()
        Me.btnOpenAudioWorkingDirectoryPath2 = New System.Windows.Forms.Button()
        Me.LabelWorkingDirectory2 = New System.Windows.Forms.Label()
        Me.PictureBoxOutboxExists = New System.Windows.Forms.PictureBox()
        Me.txtAudioOutboxDirectoryPath = New System.Windows.Forms.TextBox()
        Me.btnOpenAudioOutboxDirectoryPath = New System.Windows.Forms.Button()
        Me.ButtonMoveWorkingFilesToOutbox = New System.Windows.Forms.Button()
        Me.LabelOutboxDirectory2 = New System.Windows.Forms.Label()
        Me.btnClearStatus = New System.Windows.Forms.Button()
        Me.txtStatus = New System.Windows.Forms.TextBox()
        Me.ButtonOpenLogInNotepad = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3MergeOutboxFilesWithDocument.SuspendLayout()
        Me.GroupBox4CleanArchiveFolders.SuspendLayout()
        CType(Me.PictureBoxOutboxArchiveExists, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxInboxArchiveExists, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1CreateTextFilesFromAudio.SuspendLayout()
        CType(Me.PictureBoxWorkingExists1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxInboxExists, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2MoveWorkingToOutbox.SuspendLayout()
        CType(Me.PictureBoxWorkingExists2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxOutboxExists, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonOpenLogInNotepad)
        Me.GroupBox1.Controls.Add(Me.GroupBox3MergeOutboxFilesWithDocument)
        Me.GroupBox1.Controls.Add(Me.GroupBox4CleanArchiveFolders)
        Me.GroupBox1.Controls.Add(Me.GroupBox1CreateTextFilesFromAudio)
        Me.GroupBox1.Controls.Add(Me.GroupBox2MoveWorkingToOutbox)
        Me.GroupBox1.Controls.Add(Me.btnClearStatus)
        Me.GroupBox1.Controls.Add(Me.txtStatus)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.Size = New System.Drawing.Size(834, 770)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'GroupBox3MergeOutboxFilesWithDocument
        '
        Me.GroupBox3MergeOutboxFilesWithDocument.Controls.Add(Me.ButtonSendOutboxFiles)
        Me.GroupBox3MergeOutboxFilesWithDocument.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3MergeOutboxFilesWithDocument.Location = New System.Drawing.Point(9, 298)
        Me.GroupBox3MergeOutboxFilesWithDocument.Name = "GroupBox3MergeOutboxFilesWithDocument"
        Me.GroupBox3MergeOutboxFilesWithDocument.Size = New System.Drawing.Size(822, 55)
        Me.GroupBox3MergeOutboxFilesWithDocument.TabIndex = 19
        Me.GroupBox3MergeOutboxFilesWithDocument.TabStop = False
        Me.GroupBox3MergeOutboxFilesWithDocument.Text = "3. Merge Outbox Files with Document"
        '
        'ButtonSendOutboxFiles
        '
        Me.ButtonSendOutboxFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSendOutboxFiles.Location = New System.Drawing.Point(577, 15)
        Me.ButtonSendOutboxFiles.Name = "ButtonSendOutboxFiles"
        Me.ButtonSendOutboxFiles.Size = New System.Drawing.Size(213, 31)
        Me.ButtonSendOutboxFiles.TabIndex = 30
        Me.ButtonSendOutboxFiles.Text = "Send Outbox Files"
        Me.ButtonSendOutboxFiles.UseVisualStyleBackColor = True
        '
        'GroupBox4CleanArchiveFolders
        '
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.Label5)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.TextBoxOutboxArchiveJobs)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.TextBoxInboxArchiveJobs)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.PictureBoxOutboxArchiveExists)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.txtAudioOutboxArchiveDirectoryPath)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.btnOpenAudioOutboxArchiveDirectoryPath)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.Label7)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.PictureBoxInboxArchiveExists)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.txtAudioInboxArchiveDirectoryPath)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.btnOpenAudioInboxArchiveDirectoryPath)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.Label3)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.CheckBoxArchiveOutboxCleanUp)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.LabelArchiveOutboxInstructions)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.txtArchiveOutboxCleanUpDays)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.LabelArchiveOutboxDays)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.ButtonCleanArchives)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.CheckBoxArchiveInboxCleanUp)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.LabelArchiveInboxInstructions)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.txtArchiveInboxCleanUpDays)
        Me.GroupBox4CleanArchiveFolders.Controls.Add(Me.LabelArchiveInboxDays)
        Me.GroupBox4CleanArchiveFolders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4CleanArchiveFolders.Location = New System.Drawing.Point(6, 359)
        Me.GroupBox4CleanArchiveFolders.Name = "GroupBox4CleanArchiveFolders"
        Me.GroupBox4CleanArchiveFolders.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox4CleanArchiveFolders.Size = New System.Drawing.Size(825, 135)
        Me.GroupBox4CleanArchiveFolders.TabIndex = 18
        Me.GroupBox4CleanArchiveFolders.TabStop = False
        Me.GroupBox4CleanArchiveFolders.Text = "4. Clean Archive Folders"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(701, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Jobs"
        '
        'TextBoxOutboxArchiveJobs
        '
        Me.TextBoxOutboxArchiveJobs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOutboxArchiveJobs.Location = New System.Drawing.Point(692, 51)
        Me.TextBoxOutboxArchiveJobs.Name = "TextBoxOutboxArchiveJobs"
        Me.TextBoxOutboxArchiveJobs.Size = New System.Drawing.Size(50, 26)
        Me.TextBoxOutboxArchiveJobs.TabIndex = 28
        Me.TextBoxOutboxArchiveJobs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxInboxArchiveJobs
        '
        Me.TextBoxInboxArchiveJobs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInboxArchiveJobs.Location = New System.Drawing.Point(692, 20)
        Me.TextBoxInboxArchiveJobs.Name = "TextBoxInboxArchiveJobs"
        Me.TextBoxInboxArchiveJobs.Size = New System.Drawing.Size(50, 26)
        Me.TextBoxInboxArchiveJobs.TabIndex = 22
        Me.TextBoxInboxArchiveJobs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBoxOutboxArchiveExists
        '
        Me.PictureBoxOutboxArchiveExists.ErrorImage = My.Resources.Resources.DirectoryDoesNotExist
        Me.PictureBoxOutboxArchiveExists.Image = My.Resources.Resources.DirectoryExists
        Me.PictureBoxOutboxArchiveExists.Location = New System.Drawing.Point(667, 54)
        Me.PictureBoxOutboxArchiveExists.Name = "PictureBoxOutboxArchiveExists"
        Me.PictureBoxOutboxArchiveExists.Size = New System.Drawing.Size(21, 21)
        Me.PictureBoxOutboxArchiveExists.TabIndex = 27
        Me.PictureBoxOutboxArchiveExists.TabStop = False
        '
        'txtAudioOutboxArchiveDirectoryPath
        '
        Me.txtAudioOutboxArchiveDirectoryPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAudioOutboxArchiveDirectoryPath.Location = New System.Drawing.Point(138, 52)
        Me.txtAudioOutboxArchiveDirectoryPath.Name = "txtAudioOutboxArchiveDirectoryPath"
        Me.txtAudioOutboxArchiveDirectoryPath.Size = New System.Drawing.Size(503, 26)
        Me.txtAudioOutboxArchiveDirectoryPath.TabIndex = 25
        '
        'btnOpenAudioOutboxArchiveDirectoryPath
        '
        Me.btnOpenAudioOutboxArchiveDirectoryPath.Image = My.Resources.Resources.folder
        Me.btnOpenAudioOutboxArchiveDirectoryPath.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpenAudioOutboxArchiveDirectoryPath.Location = New System.Drawing.Point(640, 52)
        Me.btnOpenAudioOutboxArchiveDirectoryPath.Name = "btnOpenAudioOutboxArchiveDirectoryPath"
        Me.btnOpenAudioOutboxArchiveDirectoryPath.Size = New System.Drawing.Size(26, 26)
        Me.btnOpenAudioOutboxArchiveDirectoryPath.TabIndex = 26
        Me.btnOpenAudioOutboxArchiveDirectoryPath.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(131, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Outbox Archive Directory: "
        '
        'PictureBoxInboxArchiveExists
        '
        Me.PictureBoxInboxArchiveExists.ErrorImage = My.Resources.Resources.DirectoryDoesNotExist
        Me.PictureBoxInboxArchiveExists.Image = My.Resources.Resources.DirectoryExists
        Me.PictureBoxInboxArchiveExists.Location = New System.Drawing.Point(667, 22)
        Me.PictureBoxInboxArchiveExists.Name = "PictureBoxInboxArchiveExists"
        Me.PictureBoxInboxArchiveExists.Size = New System.Drawing.Size(21, 21)
        Me.PictureBoxInboxArchiveExists.TabIndex = 23
        Me.PictureBoxInboxArchiveExists.TabStop = False
        '
        'txtAudioInboxArchiveDirectoryPath
        '
        Me.txtAudioInboxArchiveDirectoryPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAudioInboxArchiveDirectoryPath.Location = New System.Drawing.Point(138, 20)
        Me.txtAudioInboxArchiveDirectoryPath.Name = "txtAudioInboxArchiveDirectoryPath"
        Me.txtAudioInboxArchiveDirectoryPath.Size = New System.Drawing.Size(503, 26)
        Me.txtAudioInboxArchiveDirectoryPath.TabIndex = 21
        '
        'btnOpenAudioInboxArchiveDirectoryPath
        '
        Me.btnOpenAudioInboxArchiveDirectoryPath.Image = My.Resources.Resources.folder
        Me.btnOpenAudioInboxArchiveDirectoryPath.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpenAudioInboxArchiveDirectoryPath.Location = New System.Drawing.Point(640, 20)
        Me.btnOpenAudioInboxArchiveDirectoryPath.Name = "btnOpenAudioInboxArchiveDirectoryPath"
        Me.btnOpenAudioInboxArchiveDirectoryPath.Size = New System.Drawing.Size(26, 26)
        Me.btnOpenAudioInboxArchiveDirectoryPath.TabIndex = 22
        Me.btnOpenAudioInboxArchiveDirectoryPath.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 13)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Inbox Archive Directory: "
        '
        'CheckBoxArchiveOutboxCleanUp
        '
        Me.CheckBoxArchiveOutboxCleanUp.AutoSize = True
        Me.CheckBoxArchiveOutboxCleanUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxArchiveOutboxCleanUp.Location = New System.Drawing.Point(35, 106)
        Me.CheckBoxArchiveOutboxCleanUp.Name = "CheckBoxArchiveOutboxCleanUp"
        Me.CheckBoxArchiveOutboxCleanUp.Size = New System.Drawing.Size(146, 17)
        Me.CheckBoxArchiveOutboxCleanUp.TabIndex = 19
        Me.CheckBoxArchiveOutboxCleanUp.Text = "Clean Up Outbox Archive"
        Me.CheckBoxArchiveOutboxCleanUp.UseVisualStyleBackColor = True
        '
        'LabelArchiveOutboxInstructions
        '
        Me.LabelArchiveOutboxInstructions.AutoSize = True
        Me.LabelArchiveOutboxInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArchiveOutboxInstructions.Location = New System.Drawing.Point(367, 109)
        Me.LabelArchiveOutboxInstructions.Name = "LabelArchiveOutboxInstructions"
        Me.LabelArchiveOutboxInstructions.Size = New System.Drawing.Size(202, 13)
        Me.LabelArchiveOutboxInstructions.TabIndex = 18
        Me.LabelArchiveOutboxInstructions.Text = "Type ""0"" to Delete Entire Outbox Archive"
        '
        'txtArchiveOutboxCleanUpDays
        '
        Me.txtArchiveOutboxCleanUpDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArchiveOutboxCleanUpDays.Location = New System.Drawing.Point(322, 109)
        Me.txtArchiveOutboxCleanUpDays.Name = "txtArchiveOutboxCleanUpDays"
        Me.txtArchiveOutboxCleanUpDays.Size = New System.Drawing.Size(42, 20)
        Me.txtArchiveOutboxCleanUpDays.TabIndex = 16
        Me.txtArchiveOutboxCleanUpDays.Text = "7"
        Me.txtArchiveOutboxCleanUpDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelArchiveOutboxDays
        '
        Me.LabelArchiveOutboxDays.AutoSize = True
        Me.LabelArchiveOutboxDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArchiveOutboxDays.Location = New System.Drawing.Point(215, 109)
        Me.LabelArchiveOutboxDays.Name = "LabelArchiveOutboxDays"
        Me.LabelArchiveOutboxDays.Size = New System.Drawing.Size(98, 13)
        Me.LabelArchiveOutboxDays.TabIndex = 17
        Me.LabelArchiveOutboxDays.Text = "Days to Keep Files: "
        '
        'ButtonCleanArchives
        '
        Me.ButtonCleanArchives.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCleanArchives.Location = New System.Drawing.Point(581, 98)
        Me.ButtonCleanArchives.Name = "ButtonCleanArchives"
        Me.ButtonCleanArchives.Size = New System.Drawing.Size(213, 31)
        Me.ButtonCleanArchives.TabIndex = 15
        Me.ButtonCleanArchives.Text = "Clean Archives"
        Me.ButtonCleanArchives.UseVisualStyleBackColor = True
        '
        'CheckBoxArchiveInboxCleanUp
        '
        Me.CheckBoxArchiveInboxCleanUp.AutoSize = True
        Me.CheckBoxArchiveInboxCleanUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxArchiveInboxCleanUp.Location = New System.Drawing.Point(35, 82)
        Me.CheckBoxArchiveInboxCleanUp.Name = "CheckBoxArchiveInboxCleanUp"
        Me.CheckBoxArchiveInboxCleanUp.Size = New System.Drawing.Size(138, 17)
        Me.CheckBoxArchiveInboxCleanUp.TabIndex = 6
        Me.CheckBoxArchiveInboxCleanUp.Text = "Clean Up Inbox Archive"
        Me.CheckBoxArchiveInboxCleanUp.UseVisualStyleBackColor = True
        '
        'LabelArchiveInboxInstructions
        '
        Me.LabelArchiveInboxInstructions.AutoSize = True
        Me.LabelArchiveInboxInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArchiveInboxInstructions.Location = New System.Drawing.Point(367, 82)
        Me.LabelArchiveInboxInstructions.Name = "LabelArchiveInboxInstructions"
        Me.LabelArchiveInboxInstructions.Size = New System.Drawing.Size(194, 13)
        Me.LabelArchiveInboxInstructions.TabIndex = 9
        Me.LabelArchiveInboxInstructions.Text = "Type ""0"" to Delete Entire Inbox Archive"
        '
        'txtArchiveInboxCleanUpDays
        '
        Me.txtArchiveInboxCleanUpDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArchiveInboxCleanUpDays.Location = New System.Drawing.Point(322, 82)
        Me.txtArchiveInboxCleanUpDays.Name = "txtArchiveInboxCleanUpDays"
        Me.txtArchiveInboxCleanUpDays.Size = New System.Drawing.Size(42, 20)
        Me.txtArchiveInboxCleanUpDays.TabIndex = 7
        Me.txtArchiveInboxCleanUpDays.Text = "7"
        Me.txtArchiveInboxCleanUpDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelArchiveInboxDays
        '
        Me.LabelArchiveInboxDays.AutoSize = True
        Me.LabelArchiveInboxDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArchiveInboxDays.Location = New System.Drawing.Point(215, 82)
        Me.LabelArchiveInboxDays.Name = "LabelArchiveInboxDays"
        Me.LabelArchiveInboxDays.Size = New System.Drawing.Size(98, 13)
        Me.LabelArchiveInboxDays.TabIndex = 8
        Me.LabelArchiveInboxDays.Text = "Days to Keep Files: "
        '
        'GroupBox1CreateTextFilesFromAudio
        '
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.ButtonRefreshJobCounts)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.ButtonInboxJobsToCopyAddOne)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.ButtonInboxJobsToCopySetToOne)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.LabelInboxJobsToCopy)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.TextBoxInboxJobsToCopy)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.LabelInboxJobs)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.TextBoxInboxJobs)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.PictureBoxWorkingExists1)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.PictureBoxInboxExists)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.txtAudioWorkingDirectoryPath1)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.btnOpenAudioWorkingDirectoryPath1)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.LabelWorkingDirectory)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.CheckBoxMoveJobXMLToInboxArchive)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.txtAudioInboxDirectoryPath)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.btnOpenAudioInboxDirectoryPath)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.LabelInboxDirectory)
        Me.GroupBox1CreateTextFilesFromAudio.Controls.Add(Me.ButtonCreateWorkingFiles)
        Me.GroupBox1CreateTextFilesFromAudio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1CreateTextFilesFromAudio.Location = New System.Drawing.Point(6, 13)
        Me.GroupBox1CreateTextFilesFromAudio.Name = "GroupBox1CreateTextFilesFromAudio"
        Me.GroupBox1CreateTextFilesFromAudio.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1CreateTextFilesFromAudio.Size = New System.Drawing.Size(825, 135)
        Me.GroupBox1CreateTextFilesFromAudio.TabIndex = 17
        Me.GroupBox1CreateTextFilesFromAudio.TabStop = False
        Me.GroupBox1CreateTextFilesFromAudio.Text = "1. Move Inbox Files to Working"
        '
        'ButtonRefreshJobCounts
        '
        Me.ButtonRefreshJobCounts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRefreshJobCounts.Image = My.Resources.Resources.Refresh
        Me.ButtonRefreshJobCounts.Location = New System.Drawing.Point(706, 50)
        Me.ButtonRefreshJobCounts.Name = "ButtonRefreshJobCounts"
        Me.ButtonRefreshJobCounts.Size = New System.Drawing.Size(24, 24)
        Me.ButtonRefreshJobCounts.TabIndex = 19
        Me.ButtonRefreshJobCounts.UseVisualStyleBackColor = True
        '
        'ButtonInboxJobsToCopyAddOne
        '
        Me.ButtonInboxJobsToCopyAddOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInboxJobsToCopyAddOne.Location = New System.Drawing.Point(770, 50)
        Me.ButtonInboxJobsToCopyAddOne.Name = "ButtonInboxJobsToCopyAddOne"
        Me.ButtonInboxJobsToCopyAddOne.Size = New System.Drawing.Size(24, 24)
        Me.ButtonInboxJobsToCopyAddOne.TabIndex = 18
        Me.ButtonInboxJobsToCopyAddOne.Text = "+"
        Me.ButtonInboxJobsToCopyAddOne.UseVisualStyleBackColor = True
        '
        'ButtonInboxJobsToCopySetToOne
        '
        Me.ButtonInboxJobsToCopySetToOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInboxJobsToCopySetToOne.Location = New System.Drawing.Point(744, 50)
        Me.ButtonInboxJobsToCopySetToOne.Name = "ButtonInboxJobsToCopySetToOne"
        Me.ButtonInboxJobsToCopySetToOne.Size = New System.Drawing.Size(24, 24)
        Me.ButtonInboxJobsToCopySetToOne.TabIndex = 17
        Me.ButtonInboxJobsToCopySetToOne.Text = "1"
        Me.ButtonInboxJobsToCopySetToOne.UseVisualStyleBackColor = True
        '
        'LabelInboxJobsToCopy
        '
        Me.LabelInboxJobsToCopy.AutoSize = True
        Me.LabelInboxJobsToCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInboxJobsToCopy.Location = New System.Drawing.Point(747, 7)
        Me.LabelInboxJobsToCopy.Name = "LabelInboxJobsToCopy"
        Me.LabelInboxJobsToCopy.Size = New System.Drawing.Size(43, 13)
        Me.LabelInboxJobsToCopy.TabIndex = 16
        Me.LabelInboxJobsToCopy.Text = "to Copy"
        '
        'TextBoxInboxJobsToCopy
        '
        Me.TextBoxInboxJobsToCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInboxJobsToCopy.Location = New System.Drawing.Point(744, 21)
        Me.TextBoxInboxJobsToCopy.Name = "TextBoxInboxJobsToCopy"
        Me.TextBoxInboxJobsToCopy.Size = New System.Drawing.Size(50, 26)
        Me.TextBoxInboxJobsToCopy.TabIndex = 15
        Me.TextBoxInboxJobsToCopy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelInboxJobs
        '
        Me.LabelInboxJobs.AutoSize = True
        Me.LabelInboxJobs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInboxJobs.Location = New System.Drawing.Point(703, 7)
        Me.LabelInboxJobs.Name = "LabelInboxJobs"
        Me.LabelInboxJobs.Size = New System.Drawing.Size(29, 13)
        Me.LabelInboxJobs.TabIndex = 14
        Me.LabelInboxJobs.Text = "Jobs"
        '
        'TextBoxInboxJobs
        '
        Me.TextBoxInboxJobs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInboxJobs.Location = New System.Drawing.Point(692, 21)
        Me.TextBoxInboxJobs.Name = "TextBoxInboxJobs"
        Me.TextBoxInboxJobs.Size = New System.Drawing.Size(50, 26)
        Me.TextBoxInboxJobs.TabIndex = 13
        Me.TextBoxInboxJobs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBoxWorkingExists1
        '
        Me.PictureBoxWorkingExists1.ErrorImage = My.Resources.Resources.DirectoryDoesNotExist
        Me.PictureBoxWorkingExists1.Image = My.Resources.Resources.DirectoryExists
        Me.PictureBoxWorkingExists1.Location = New System.Drawing.Point(665, 53)
        Me.PictureBoxWorkingExists1.Name = "PictureBoxWorkingExists1"
        Me.PictureBoxWorkingExists1.Size = New System.Drawing.Size(21, 21)
        Me.PictureBoxWorkingExists1.TabIndex = 12
        Me.PictureBoxWorkingExists1.TabStop = False
        '
        'PictureBoxInboxExists
        '
        Me.PictureBoxInboxExists.ErrorImage = My.Resources.Resources.DirectoryDoesNotExist
        Me.PictureBoxInboxExists.Image = My.Resources.Resources.DirectoryExists
        Me.PictureBoxInboxExists.Location = New System.Drawing.Point(665, 22)
        Me.PictureBoxInboxExists.Name = "PictureBoxInboxExists"
        Me.PictureBoxInboxExists.Size = New System.Drawing.Size(21, 21)
        Me.PictureBoxInboxExists.TabIndex = 11
        Me.PictureBoxInboxExists.TabStop = False
        '
        'txtAudioWorkingDirectoryPath1
        '
        Me.txtAudioWorkingDirectoryPath1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAudioWorkingDirectoryPath1.Location = New System.Drawing.Point(136, 50)
        Me.txtAudioWorkingDirectoryPath1.Name = "txtAudioWorkingDirectoryPath1"
        Me.txtAudioWorkingDirectoryPath1.Size = New System.Drawing.Size(505, 26)
        Me.txtAudioWorkingDirectoryPath1.TabIndex = 8
        '
        'btnOpenAudioWorkingDirectoryPath1
        '
        Me.btnOpenAudioWorkingDirectoryPath1.Image = My.Resources.Resources.folder
        Me.btnOpenAudioWorkingDirectoryPath1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpenAudioWorkingDirectoryPath1.Location = New System.Drawing.Point(638, 50)
        Me.btnOpenAudioWorkingDirectoryPath1.Name = "btnOpenAudioWorkingDirectoryPath1"
        Me.btnOpenAudioWorkingDirectoryPath1.Size = New System.Drawing.Size(26, 26)
        Me.btnOpenAudioWorkingDirectoryPath1.TabIndex = 10
        Me.btnOpenAudioWorkingDirectoryPath1.UseVisualStyleBackColor = True
        '
        'LabelWorkingDirectory
        '
        Me.LabelWorkingDirectory.AutoSize = True
        Me.LabelWorkingDirectory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWorkingDirectory.Location = New System.Drawing.Point(29, 48)
        Me.LabelWorkingDirectory.Name = "LabelWorkingDirectory"
        Me.LabelWorkingDirectory.Size = New System.Drawing.Size(98, 13)
        Me.LabelWorkingDirectory.TabIndex = 9
        Me.LabelWorkingDirectory.Text = "Working Directory: "
        '
        'CheckBoxMoveJobXMLToInboxArchive
        '
        Me.CheckBoxMoveJobXMLToInboxArchive.AutoSize = True
        Me.CheckBoxMoveJobXMLToInboxArchive.Checked = True
        Me.CheckBoxMoveJobXMLToInboxArchive.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxMoveJobXMLToInboxArchive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxMoveJobXMLToInboxArchive.Location = New System.Drawing.Point(135, 82)
        Me.CheckBoxMoveJobXMLToInboxArchive.Name = "CheckBoxMoveJobXMLToInboxArchive"
        Me.CheckBoxMoveJobXMLToInboxArchive.Size = New System.Drawing.Size(178, 17)
        Me.CheckBoxMoveJobXMLToInboxArchive.TabIndex = 5
        Me.CheckBoxMoveJobXMLToInboxArchive.Text = "Move Job XML to Inbox Archive"
        Me.CheckBoxMoveJobXMLToInboxArchive.UseVisualStyleBackColor = True
        '
        'txtAudioInboxDirectoryPath
        '
        Me.txtAudioInboxDirectoryPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAudioInboxDirectoryPath.Location = New System.Drawing.Point(136, 19)
        Me.txtAudioInboxDirectoryPath.Name = "txtAudioInboxDirectoryPath"
        Me.txtAudioInboxDirectoryPath.Size = New System.Drawing.Size(505, 26)
        Me.txtAudioInboxDirectoryPath.TabIndex = 6
        '
        'btnOpenAudioInboxDirectoryPath
        '
        Me.btnOpenAudioInboxDirectoryPath.Image = My.Resources.Resources.folder
        Me.btnOpenAudioInboxDirectoryPath.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpenAudioInboxDirectoryPath.Location = New System.Drawing.Point(638, 19)
        Me.btnOpenAudioInboxDirectoryPath.Name = "btnOpenAudioInboxDirectoryPath"
        Me.btnOpenAudioInboxDirectoryPath.Size = New System.Drawing.Size(26, 26)
        Me.btnOpenAudioInboxDirectoryPath.TabIndex = 7
        Me.btnOpenAudioInboxDirectoryPath.UseVisualStyleBackColor = True
        '
        'LabelInboxDirectory
        '
        Me.LabelInboxDirectory.AutoSize = True
        Me.LabelInboxDirectory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInboxDirectory.Location = New System.Drawing.Point(43, 21)
        Me.LabelInboxDirectory.Name = "LabelInboxDirectory"
        Me.LabelInboxDirectory.Size = New System.Drawing.Size(84, 13)
        Me.LabelInboxDirectory.TabIndex = 5
        Me.LabelInboxDirectory.Text = "Inbox Directory: "
        '
        'ButtonCreateWorkingFiles
        '
        Me.ButtonCreateWorkingFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCreateWorkingFiles.Location = New System.Drawing.Point(580, 98)
        Me.ButtonCreateWorkingFiles.Name = "ButtonCreateWorkingFiles"
        Me.ButtonCreateWorkingFiles.Size = New System.Drawing.Size(213, 31)
        Me.ButtonCreateWorkingFiles.TabIndex = 4
        Me.ButtonCreateWorkingFiles.Text = "Create Working Files"
        Me.ButtonCreateWorkingFiles.UseVisualStyleBackColor = True
        '
        'GroupBox2MoveWorkingToOutbox
        '
        Me.GroupBox2MoveWorkingToOutbox.Controls.Add(Me.TextBoxOutboxJobs)
        Me.GroupBox2MoveWorkingToOutbox.Controls.Add(Me.LabelWorkingJobs)
        Me.GroupBox2MoveWorkingToOutbox.Controls.Add(Me.TextBoxWorkingJobs)
        Me.GroupBox2MoveWorkingToOutbox.Controls.Add(Me.CheckBoxMoveWavToInboxArchive)
        Me.GroupBox2MoveWorkingToOutbox.Controls.Add(Me.PictureBoxWorkingExists2)
        Me.GroupBox2MoveWorkingToOutbox.Controls.Add(Me.txtAudioWorkingDirectoryPath2)
        Me.GroupBox2MoveWorkingToOutbox.Controls.Add(Me.btnOpenAudioWorkingDirectoryPath2)
        Me.GroupBox2MoveWorkingToOutbox.Controls.Add(Me.LabelWorkingDirectory2)
        Me.GroupBox2MoveWorkingToOutbox.Controls.Add(Me.PictureBoxOutboxExists)
        Me.GroupBox2MoveWorkingToOutbox.Controls.Add(Me.txtAudioOutboxDirectoryPath)
        Me.GroupBox2MoveWorkingToOutbox.Controls.Add(Me.btnOpenAudioOutboxDirectoryPath)
        Me.GroupBox2MoveWorkingToOutbox.Controls.Add(Me.ButtonMoveWorkingFilesToOutbox)
        Me.GroupBox2MoveWorkingToOutbox.Controls.Add(Me.LabelOutboxDirectory2)
        Me.GroupBox2MoveWorkingToOutbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2MoveWorkingToOutbox.Location = New System.Drawing.Point(6, 157)
        Me.GroupBox2MoveWorkingToOutbox.Name = "GroupBox2MoveWorkingToOutbox"
        Me.GroupBox2MoveWorkingToOutbox.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox2MoveWorkingToOutbox.Size = New System.Drawing.Size(825, 135)
        Me.GroupBox2MoveWorkingToOutbox.TabIndex = 16
        Me.GroupBox2MoveWorkingToOutbox.TabStop = False
        Me.GroupBox2MoveWorkingToOutbox.Text = "2. Move Working Files to Outbox"
        '
        'TextBoxOutboxJobs
        '
        Me.TextBoxOutboxJobs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOutboxJobs.Location = New System.Drawing.Point(692, 50)
        Me.TextBoxOutboxJobs.Name = "TextBoxOutboxJobs"
        Me.TextBoxOutboxJobs.Size = New System.Drawing.Size(50, 26)
        Me.TextBoxOutboxJobs.TabIndex = 21
        Me.TextBoxOutboxJobs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWorkingJobs
        '
        Me.LabelWorkingJobs.AutoSize = True
        Me.LabelWorkingJobs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWorkingJobs.Location = New System.Drawing.Point(703, 7)
        Me.LabelWorkingJobs.Name = "LabelWorkingJobs"
        Me.LabelWorkingJobs.Size = New System.Drawing.Size(29, 13)
        Me.LabelWorkingJobs.TabIndex = 20
        Me.LabelWorkingJobs.Text = "Jobs"
        '
        'TextBoxWorkingJobs
        '
        Me.TextBoxWorkingJobs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWorkingJobs.Location = New System.Drawing.Point(692, 20)
        Me.TextBoxWorkingJobs.Name = "TextBoxWorkingJobs"
        Me.TextBoxWorkingJobs.Size = New System.Drawing.Size(50, 26)
        Me.TextBoxWorkingJobs.TabIndex = 19
        Me.TextBoxWorkingJobs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBoxMoveWavToInboxArchive
        '
        Me.CheckBoxMoveWavToInboxArchive.AutoSize = True
        Me.CheckBoxMoveWavToInboxArchive.Checked = True
        Me.CheckBoxMoveWavToInboxArchive.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxMoveWavToInboxArchive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxMoveWavToInboxArchive.Location = New System.Drawing.Point(136, 79)
        Me.CheckBoxMoveWavToInboxArchive.Name = "CheckBoxMoveWavToInboxArchive"
        Me.CheckBoxMoveWavToInboxArchive.Size = New System.Drawing.Size(178, 17)
        Me.CheckBoxMoveWavToInboxArchive.TabIndex = 18
        Me.CheckBoxMoveWavToInboxArchive.Text = "Move .wav File to Inbox Archive"
        Me.CheckBoxMoveWavToInboxArchive.UseVisualStyleBackColor = True
        '
        'PictureBoxWorkingExists2
        '
        Me.PictureBoxWorkingExists2.ErrorImage = My.Resources.Resources.DirectoryDoesNotExist
        Me.PictureBoxWorkingExists2.Image = My.Resources.Resources.DirectoryExists
        Me.PictureBoxWorkingExists2.Location = New System.Drawing.Point(665, 23)
        Me.PictureBoxWorkingExists2.Name = "PictureBoxWorkingExists2"
        Me.PictureBoxWorkingExists2.Size = New System.Drawing.Size(21, 21)
        Me.PictureBoxWorkingExists2.TabIndex = 17
        Me.PictureBoxWorkingExists2.TabStop = False
        '
        'txtAudioWorkingDirectoryPath2
        '
        Me.txtAudioWorkingDirectoryPath2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAudioWorkingDirectoryPath2.Location = New System.Drawing.Point(136, 20)
        Me.txtAudioWorkingDirectoryPath2.Name = "txtAudioWorkingDirectoryPath2"
        Me.txtAudioWorkingDirectoryPath2.Size = New System.Drawing.Size(505, 26)
        Me.txtAudioWorkingDirectoryPath2.TabIndex = 14
        '
        'btnOpenAudioWorkingDirectoryPath2
        '
        Me.btnOpenAudioWorkingDirectoryPath2.Image = My.Resources.Resources.folder
        Me.btnOpenAudioWorkingDirectoryPath2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpenAudioWorkingDirectoryPath2.Location = New System.Drawing.Point(638, 20)
        Me.btnOpenAudioWorkingDirectoryPath2.Name = "btnOpenAudioWorkingDirectoryPath2"
        Me.btnOpenAudioWorkingDirectoryPath2.Size = New System.Drawing.Size(26, 26)
        Me.btnOpenAudioWorkingDirectoryPath2.TabIndex = 16
        Me.btnOpenAudioWorkingDirectoryPath2.UseVisualStyleBackColor = True
        '
        'LabelWorkingDirectory2
        '
        Me.LabelWorkingDirectory2.AutoSize = True
        Me.LabelWorkingDirectory2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWorkingDirectory2.Location = New System.Drawing.Point(29, 18)
        Me.LabelWorkingDirectory2.Name = "LabelWorkingDirectory2"
        Me.LabelWorkingDirectory2.Size = New System.Drawing.Size(98, 13)
        Me.LabelWorkingDirectory2.TabIndex = 15
        Me.LabelWorkingDirectory2.Text = "Working Directory: "
        '
        'PictureBoxOutboxExists
        '
        Me.PictureBoxOutboxExists.ErrorImage = My.Resources.Resources.DirectoryDoesNotExist
        Me.PictureBoxOutboxExists.Image = My.Resources.Resources.DirectoryExists
        Me.PictureBoxOutboxExists.Location = New System.Drawing.Point(665, 53)
        Me.PictureBoxOutboxExists.Name = "PictureBoxOutboxExists"
        Me.PictureBoxOutboxExists.Size = New System.Drawing.Size(21, 21)
        Me.PictureBoxOutboxExists.TabIndex = 13
        Me.PictureBoxOutboxExists.TabStop = False
        '
        'txtAudioOutboxDirectoryPath
        '
        Me.txtAudioOutboxDirectoryPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAudioOutboxDirectoryPath.Location = New System.Drawing.Point(136, 50)
        Me.txtAudioOutboxDirectoryPath.Name = "txtAudioOutboxDirectoryPath"
        Me.txtAudioOutboxDirectoryPath.Size = New System.Drawing.Size(505, 26)
        Me.txtAudioOutboxDirectoryPath.TabIndex = 12
        '
        'btnOpenAudioOutboxDirectoryPath
        '
        Me.btnOpenAudioOutboxDirectoryPath.Image = My.Resources.Resources.folder
        Me.btnOpenAudioOutboxDirectoryPath.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpenAudioOutboxDirectoryPath.Location = New System.Drawing.Point(638, 50)
        Me.btnOpenAudioOutboxDirectoryPath.Name = "btnOpenAudioOutboxDirectoryPath"
        Me.btnOpenAudioOutboxDirectoryPath.Size = New System.Drawing.Size(26, 26)
        Me.btnOpenAudioOutboxDirectoryPath.TabIndex = 11
        Me.btnOpenAudioOutboxDirectoryPath.UseVisualStyleBackColor = True
        '
        'ButtonMoveWorkingFilesToOutbox
        '
        Me.ButtonMoveWorkingFilesToOutbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveWorkingFilesToOutbox.Location = New System.Drawing.Point(580, 90)
        Me.ButtonMoveWorkingFilesToOutbox.Name = "ButtonMoveWorkingFilesToOutbox"
        Me.ButtonMoveWorkingFilesToOutbox.Size = New System.Drawing.Size(213, 31)
        Me.ButtonMoveWorkingFilesToOutbox.TabIndex = 10
        Me.ButtonMoveWorkingFilesToOutbox.Text = "Move Working Files to Outbox"
        Me.ButtonMoveWorkingFilesToOutbox.UseVisualStyleBackColor = True
        '
        'LabelOutboxDirectory2
        '
        Me.LabelOutboxDirectory2.AutoSize = True
        Me.LabelOutboxDirectory2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOutboxDirectory2.Location = New System.Drawing.Point(35, 52)
        Me.LabelOutboxDirectory2.Name = "LabelOutboxDirectory2"
        Me.LabelOutboxDirectory2.Size = New System.Drawing.Size(92, 13)
        Me.LabelOutboxDirectory2.TabIndex = 11
        Me.LabelOutboxDirectory2.Text = "Outbox Directory: "
        '
        'btnClearStatus
        '
        Me.btnClearStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClearStatus.Location = New System.Drawing.Point(3, 737)
        Me.btnClearStatus.Name = "btnClearStatus"
        Me.btnClearStatus.Size = New System.Drawing.Size(407, 30)
        Me.btnClearStatus.TabIndex = 15
        Me.btnClearStatus.Text = "Clear"
        Me.btnClearStatus.UseVisualStyleBackColor = True
        '
        'txtStatus
        '
        Me.txtStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStatus.Location = New System.Drawing.Point(3, 500)
        Me.txtStatus.Multiline = True
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtStatus.Size = New System.Drawing.Size(828, 234)
        Me.txtStatus.TabIndex = 10
        '
        'ButtonOpenLogInNotepad
        '
        Me.ButtonOpenLogInNotepad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOpenLogInNotepad.Location = New System.Drawing.Point(424, 737)
        Me.ButtonOpenLogInNotepad.Name = "ButtonOpenLogInNotepad"
        Me.ButtonOpenLogInNotepad.Size = New System.Drawing.Size(407, 30)
        Me.ButtonOpenLogInNotepad.TabIndex = 20
        Me.ButtonOpenLogInNotepad.Text = "Open in Notepad"
        Me.ButtonOpenLogInNotepad.UseVisualStyleBackColor = True
        '
        'frmAudioFile
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(858, 787)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAudioFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Operative Notes Audio File Manager 0.6.1.3"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3MergeOutboxFilesWithDocument.ResumeLayout(False)
        Me.GroupBox4CleanArchiveFolders.ResumeLayout(False)
        Me.GroupBox4CleanArchiveFolders.PerformLayout()
        CType(Me.PictureBoxOutboxArchiveExists, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxInboxArchiveExists, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1CreateTextFilesFromAudio.ResumeLayout(False)
        Me.GroupBox1CreateTextFilesFromAudio.PerformLayout()
        CType(Me.PictureBoxWorkingExists1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxInboxExists, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2MoveWorkingToOutbox.ResumeLayout(False)
        Me.GroupBox2MoveWorkingToOutbox.PerformLayout()
        CType(Me.PictureBoxWorkingExists2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxOutboxExists, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonCreateWorkingFiles As System.Windows.Forms.Button
    Friend WithEvents LabelArchiveInboxInstructions As System.Windows.Forms.Label
    Friend WithEvents LabelArchiveInboxDays As System.Windows.Forms.Label
    Friend WithEvents txtArchiveInboxCleanUpDays As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxArchiveInboxCleanUp As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMoveJobXMLToInboxArchive As System.Windows.Forms.CheckBox
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
    Friend WithEvents txtAudioOutboxDirectoryPath As System.Windows.Forms.TextBox
    Friend WithEvents LabelOutboxDirectory2 As System.Windows.Forms.Label
    Friend WithEvents btnClearStatus As System.Windows.Forms.Button
    Friend WithEvents GroupBox1CreateTextFilesFromAudio As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2MoveWorkingToOutbox As System.Windows.Forms.GroupBox
    Friend WithEvents txtAudioInboxDirectoryPath As System.Windows.Forms.TextBox
    Friend WithEvents btnOpenAudioInboxDirectoryPath As System.Windows.Forms.Button
    Friend WithEvents LabelInboxDirectory As System.Windows.Forms.Label
    Friend WithEvents LabelWorkingDirectory As System.Windows.Forms.Label
    Friend WithEvents txtAudioWorkingDirectoryPath1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonMoveWorkingFilesToOutbox As System.Windows.Forms.Button
    Friend WithEvents GroupBox4CleanArchiveFolders As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonCleanArchives As System.Windows.Forms.Button
    Friend WithEvents CheckBoxArchiveOutboxCleanUp As System.Windows.Forms.CheckBox
    Friend WithEvents LabelArchiveOutboxInstructions As System.Windows.Forms.Label
    Friend WithEvents txtArchiveOutboxCleanUpDays As System.Windows.Forms.TextBox
    Friend WithEvents LabelArchiveOutboxDays As System.Windows.Forms.Label
    Friend WithEvents btnOpenAudioWorkingDirectoryPath1 As System.Windows.Forms.Button
    Friend WithEvents btnOpenAudioOutboxDirectoryPath As System.Windows.Forms.Button
    Friend WithEvents PictureBoxInboxExists As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxWorkingExists1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxOutboxExists As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxOutboxArchiveExists As System.Windows.Forms.PictureBox
    Friend WithEvents txtAudioOutboxArchiveDirectoryPath As System.Windows.Forms.TextBox
    Friend WithEvents btnOpenAudioOutboxArchiveDirectoryPath As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxInboxArchiveExists As System.Windows.Forms.PictureBox
    Friend WithEvents txtAudioInboxArchiveDirectoryPath As System.Windows.Forms.TextBox
    Friend WithEvents btnOpenAudioInboxArchiveDirectoryPath As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxWorkingExists2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtAudioWorkingDirectoryPath2 As System.Windows.Forms.TextBox
    Friend WithEvents btnOpenAudioWorkingDirectoryPath2 As System.Windows.Forms.Button
    Friend WithEvents LabelWorkingDirectory2 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMoveWavToInboxArchive As System.Windows.Forms.CheckBox
    Friend WithEvents LabelInboxJobsToCopy As System.Windows.Forms.Label
    Friend WithEvents TextBoxInboxJobsToCopy As System.Windows.Forms.TextBox
    Friend WithEvents LabelInboxJobs As System.Windows.Forms.Label
    Friend WithEvents TextBoxInboxJobs As System.Windows.Forms.TextBox
    Friend WithEvents ButtonInboxJobsToCopyAddOne As System.Windows.Forms.Button
    Friend WithEvents ButtonInboxJobsToCopySetToOne As System.Windows.Forms.Button
    Friend WithEvents LabelWorkingJobs As System.Windows.Forms.Label
    Friend WithEvents TextBoxWorkingJobs As System.Windows.Forms.TextBox
    Friend WithEvents ButtonRefreshJobCounts As System.Windows.Forms.Button
    Friend WithEvents GroupBox3MergeOutboxFilesWithDocument As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonSendOutboxFiles As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxOutboxArchiveJobs As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInboxArchiveJobs As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOutboxJobs As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOpenLogInNotepad As System.Windows.Forms.Button

End Class
