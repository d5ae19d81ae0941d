Imports System.IO

''' <summary>One test a job, through the main window as the program starts it.</summary>
Public Class JobTests

    <Fact>
    Public Sub StartShowsTheSavedListsAndTheDefaultNotice()
        ' StartFresh deletes any settings saved under the local application data folder first, so
        ' the three lists checked here are the program's defaults and the default notice shows
        ' with its restore button hidden.
        Using form As DriveSightMain = StartFresh()
            Assert.Equal("Analysis", CurrentScreen)
            Assert.Equal(88, form.lst_BlockedFileTypes.Items.Count)
            Assert.Contains(".docx", form.lst_FullyIndexableFileTypes.Items.Cast(Of String)())
            Assert.Equal(4, form.lst_PartiallyIndexableFileTypes.Items.Count)
            Assert.Equal("Default configuration selected", form.lbl_DefaultConfigNotice.Text)
            Assert.False(form.btn_RestoreDefaultConfig.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' MakeTree writes 3000 + 500 + 100 + 10 + 1024 = 4634 bytes, and 4634 / 1024 = 4.525, so
    ''' SetBytes shows "4.53 KB". The largest file is 3000 / 1024 = 2.93 KB.
    ''' </summary>
    <Fact>
    Public Sub AnalysingATypedFolderShowsItsFigures()
        Dim root As String = MakeTree()
        Using form As DriveSightMain = StartFresh()
            TypeAndEnter(form.txt_EnterDriveOrFolder, root)
            Assert.True(form.Btn_Analyze.Enabled)
            Click(form.Btn_Analyze)

            Assert.StartsWith("Analysis Complete", form.txt_WorkingDirectoryStatus.Text)
            Assert.Equal("5", form.txt_cntTotalFiles.Text)
            Assert.Equal("4.53 KB", form.txt_sizTotalFiles.Text)
            Assert.Equal("2.93 KB", form.txt_MaximumFileSize.Text)
            ' The folders a, a\b and a\b\c give three folders and a depth of three. The root holds
            ' report.doc and setup.exe, and "a" holds notes.xyz and photo.jpg, so the most files
            ' in one folder is two.
            Assert.Equal("3", form.txt_TotalNumberOfFolders.Text)
            Assert.Equal("3", form.txt_MaxFolderDepth.Text)
            Assert.Equal("2", form.txt_MaxFilesPerFolder.Text)
            ' .exe is blocked, .doc is fully indexable and .mht is partially indexable, which
            ' leaves .xyz and .jpg in neither group.
            Assert.Equal({"1", "1", "1", "2"}, {form.txt_cntBlockedFiles.Text, form.txt_cntFullyIndexableFiles.Text, form.txt_cntPartiallyIndexableFiles.Text, form.txt_cntNotBlockedNotIndexedFiles.Text})
            Assert.Equal("500 Bytes", form.txt_sizBlockedFiles.Text)
            ' The ages are 0 days, then 100 days, then 400 and 800 days, then 2000 days, so the 1
            ' to 3 year bucket is the only one holding two files.
            Assert.Equal({"1", "1", "2", "1"}, {form.txt_AgeLessThan90Days.Text, form.txt_Age3to12Months.Text, form.txt_Age1to3Years.Text, form.txt_AgeMoreThan3Years.Text})
            Assert.Equal("1", form.txt_det_cnt_WordDocs.Text)
            Assert.Equal("1", form.txt_det_cnt_Images.Text)
            Assert.Equal("1", form.txt_det_cnt_EXEs.Text)
            Assert.Equal("0", form.txt_det_cnt_PDFs.Text)
            ' With no PDFs, the average is 0/0. That is NaN, which SetBytes turns into "0 Bytes"
            ' instead of failing.
            Assert.Equal("0 Bytes", form.txt_det_avg_PDFs.Text)
        End Using
    End Sub

    ''' <summary>
    ''' This is 1500 one-byte files, 50 in each of f0 to f29, so the scan runs long enough for the
    ''' timer to act on it.
    ''' </summary>
    <Fact>
    Public Sub CancelStopsARunningAnalysis()
        Dim root As String = NewFolder()
        For index As Integer = 1 To 1500
            WriteFile(root, Path.Combine("f" & (index Mod 30), index & ".txt"), 1)
        Next
        Using form As DriveSightMain = StartFresh()
            TypeAndEnter(form.txt_EnterDriveOrFolder, root)
            Dim captionWhileRunning As String = ""
            ' The Windows Forms timer ticks only through the message loop, so it can fire while
            ' the Click is still running only if the scan pumps messages. The tick clicks the
            ' button a second time once counting is over, and keeps the caption the button had at
            ' that moment.
            Using canceller As New Timer With {.Interval = 20}
                AddHandler canceller.Tick, Sub()
                                               If IsCurrentlyScanning AndAlso Not IsInitializing AndAlso captionWhileRunning = "" Then
                                                   captionWhileRunning = form.Btn_Analyze.Text
                                                   Click(form.Btn_Analyze)
                                               End If
                                           End Sub
                canceller.Start()
                Click(form.Btn_Analyze)
            End Using

            Assert.Equal("Cancel", captionWhileRunning)
            Assert.True(WasCancelled)
            ' Stopping before the last file means the total stays below the full 1500.
            Assert.InRange(cntTotalFiles, 0, 1499)
            Assert.Equal("Analyze Now", form.Btn_Analyze.Text)
            Assert.Equal("Analysis Cancelled.", form.txt_WorkingDirectoryStatus.Text)
            Assert.False(IsCurrentlyScanning)

            ' Cancel while the files are still being counted, then answer No: the analysis goes on.
            For index As Integer = 1 To 1500
                ' Adding 1500 empty subfolders makes the counting phase long enough to be
                ' interrupted. They add no files, so a finished scan still counts 1500.
                Directory.CreateDirectory(Path.Combine(root, "f" & (index Mod 30), "g" & index))
            Next
            Dim asked As Boolean = False
            ' The answerer replies No to the question the cancel raises, so exactly one box should
            ' appear and the analysis should run to the end.
            Using canceller As New Timer With {.Interval = 20}, boxes As New MessageBoxAnswerer(DialogResult.No)
                AddHandler canceller.Tick, Sub()
                                               If IsInitializing AndAlso Not asked Then
                                                   asked = True
                                                   Click(form.Btn_Analyze)
                                               End If
                                           End Sub
                canceller.Start()
                Click(form.Btn_Analyze)
                Assert.StartsWith("Is initialization taking a long time?", boxes.Texts.Single())
            End Using
            Assert.False(WasCancelled)
            Assert.Equal(1500, cntTotalFiles)
            Assert.StartsWith("Analysis Complete", form.txt_WorkingDirectoryStatus.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The single answerer collects, in order, every warning raised by the invalid entries below.
    ''' </summary>
    <Fact>
    Public Sub ConfigureEditsTheListsAndKeepsThemAcrossAStart()
        Using form As DriveSightMain = StartFresh(), boxes As New MessageBoxAnswerer
            Click(form.btn_Configure_New)
            Assert.True(form.pnl_Configure.Visible)

            ' The leading "*" is dropped, so the list stores ".abc", and any edit switches the
            ' notice to the custom configuration.
            TypeAndEnter(form.txt_AddBlockedFile, "*.abc")
            Assert.Contains(".abc", form.lst_BlockedFileTypes.Items.Cast(Of String)())
            Assert.Equal("* Custom configuration selected", form.lbl_DefaultConfigNotice.Text)

            TypeAndEnter(form.txt_AddFullyIndexableFile, "*.toolong")
            ' "exe" gets its dot added and is then refused because .exe is already in the blocked
            ' list, so the duplicate check covers the other lists too.
            TypeAndEnter(form.txt_AddPartiallyIndexableFile, "exe")
            ' Removing an entry with nothing selected gives the third warning and leaves the list
            ' unchanged.
            Click(form.Btn_RemoveFullyIndexableFile)
            Assert.Equal(3, boxes.Texts.Count)
            Assert.StartsWith("Invalid File Extension.", boxes.Texts(0))
            Assert.StartsWith("File extension already listed", boxes.Texts(1))
            Assert.StartsWith("Please select a file extension to remove.", boxes.Texts(2))

            ' Index 0 of the default partial list is .mht, so removing it leaves 3 of the 4
            ' entries.
            form.lst_PartiallyIndexableFileTypes.SelectedIndex = 0
            Click(form.btn_RemovePartiallyIndexableFile)
            Assert.DoesNotContain(".mht", form.lst_PartiallyIndexableFileTypes.Items.Cast(Of String)())
            form.Close()
        End Using

        ' Reload rereads the saved settings, and StartMain, unlike StartFresh, deletes nothing, so
        ' the edits must have been saved when the form closed.
        Global.DriveSight.My.MySettings.Default.Reload()
        Using form As DriveSightMain = StartMain()
            Assert.Contains(".abc", form.lst_BlockedFileTypes.Items.Cast(Of String)())
            Assert.Equal(3, form.lst_PartiallyIndexableFileTypes.Items.Count)
            Assert.Equal("* Custom configuration selected", form.lbl_DefaultConfigNotice.Text)

            ' Restoring the defaults brings back the fourth partial entry and the default notice.
            Click(form.btn_RestoreDefaultConfig)
            Assert.Equal("Default configuration selected", form.lbl_DefaultConfigNotice.Text)
            Assert.Equal(4, form.lst_PartiallyIndexableFileTypes.Items.Count)
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TheScreensSwitchAndTheReportsScreenCreatesItsFolder()
        ' A new empty working folder lets the test see that opening the Reports screen creates
        ' "Reports" relative to the current directory.
        InNewWorkingFolder(
            Sub()
                Using form As DriveSightMain = StartFresh()
                    Click(form.btn_Reporting_New)
                    Assert.True(form.pnl_Reports.Visible)
                    Assert.False(form.pnl_Analyze.Visible)
                    Assert.True(Directory.Exists("Reports"))

                    Click(form.btn_About_New)
                    Assert.True(form.pnl_About.Visible)
                    Assert.Equal("DriveSight v 1.0.0", form.lbl_Version.Text)
                    Assert.StartsWith("DriveSight is a freeware tool", form.txt_AboutDriveSight.Text)

                    Click(form.btn_Analysis_New)
                    Assert.True(form.pnl_Analyze.Visible)
                    Assert.Equal("Analysis", CurrentScreen)
                End Using
            End Sub)
    End Sub

    ''' <summary>
    ''' Typing "$trilogy$" into the path box opens a CapacityPlan window, which reads the totals of
    ''' the analysis just run. The index size is the tree's 4634 bytes, and the other figures are
    ''' derived from it.
    ''' </summary>
    <Fact>
    Public Sub TheCapacityPlanEstimatesFromTheLastAnalysis()
        Using form As DriveSightMain = StartFresh()
            TypeAndEnter(form.txt_EnterDriveOrFolder, MakeTree())
            Click(form.Btn_Analyze)
            TypeAndEnter(form.txt_EnterDriveOrFolder, "$trilogy$")
            Using plan As CapacityPlan = OpenForm(Of CapacityPlan)()
                Assert.Equal("4.53 KB", plan.txt_IndexSize.Text)
                Assert.Equal("12.90 KB", plan.txt_RecommendedDiskSpace.Text)
                Assert.Equal("18.10 KB", plan.txt_EstimatedSearchDBSize.Text)
                ' Five files give an estimated crawl time that shows as zero in every field.
                Assert.Equal("0h 0m 0s", plan.txt_EstimatedTimeFullCrawl.Text)
                Click(plan.btn_OK)
                Assert.False(plan.Visible)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub CreateReportWritesTheFilledTemplateWithFourCharts()
        ' Only "Dept" is analysed, and it holds one 2048-byte file, so the report shows "2.00 KB".
        ' The folder name becomes part of the report file name.
        Dim root As String = Path.Combine(MakeTree(), "Dept")
        WriteFile(root, "budget.xls", 2048)
        InNewWorkingFolder(
            Sub()
                Using form As DriveSightMain = StartFresh()
                    TypeAndEnter(form.txt_EnterDriveOrFolder, root)
                    Click(form.Btn_Analyze)
                    Click(form.btn_Report)
                    ' Two reports for the same folder on the same day are told apart by the
                    ' suffixes _1 and _2.
                    Click(form.btn_Report2)
                End Using
                Dim stem As String = Path.Combine("Reports", "DriveSight_" & Today.ToString("yyyyMMdd") & "_Dept_")
                Assert.True(File.Exists(stem & "2.doc"))
                Dim report As String = File.ReadAllText(stem & "1.doc")
                ' No "[$" placeholder may be left in the template, and the path's backslashes
                ' appear doubled because RTF escapes them.
                Assert.DoesNotContain("[$", report)
                Assert.Contains(root.Replace("\", "\\"), report)
                Assert.Contains("2.00 KB", report)
                Assert.DoesNotContain("\pard\intbl \cell", report)
                ' Each picture is matched by its blipuid in hex and its first four hex digits of
                ' data. This expects ids 1 to 4, each starting with ffd8, the JPEG start-of-image
                ' marker.
                Dim pictures = Text.RegularExpressions.Regex.Matches(report, "blipuid ([0-9a-f]+)\}([0-9a-f]{4})")
                Assert.Equal({"1ffd8", "2ffd8", "3ffd8", "4ffd8"}, pictures.Cast(Of Text.RegularExpressions.Match)().Select(Function(m) CInt("&H" & m.Groups(1).Value) & m.Groups(2).Value))
            End Sub)

        ' Where the Reports folder can't be made, the user is told so.
        InNewWorkingFolder(
            Sub()
                ' A plain file named "Reports" stops the folder from being created, which should
                ' give the single error box instead of an exception.
                File.WriteAllText("Reports", "")
                Using form As DriveSightMain = StartFresh(), boxes As New MessageBoxAnswerer
                    TypeAndEnter(form.txt_EnterDriveOrFolder, root)
                    Click(form.Btn_Analyze)
                    Click(form.btn_Report)
                    Assert.StartsWith("The report could not be written", boxes.Texts.Single())
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub ANetworkShareIsMappedAnalysedAndReleased()
        ' DRIVESIGHT_SHARES points at a local folder laid out as server\share\Dept, and the UNC
        ' path typed below is resolved under it.
        Dim shares As String = NewFolder()
        WriteFile(shares, Path.Combine("server", "share", "Dept", "a", "plan.doc"), 2048)
        WriteFile(shares, Path.Combine("server", "share", "Dept", "run.exe"), 1024)
        Environment.SetEnvironmentVariable("DRIVESIGHT_SHARES", shares)
        InNewWorkingFolder(
            Sub()
                ' The answerer replies Yes to the network share prompt, so the analysis runs
                ' straight from the Enter key without a click.
                Using form As DriveSightMain = StartFresh(), boxes As New MessageBoxAnswerer(DialogResult.Yes)
                    TypeAndEnter(form.txt_EnterDriveOrFolder, "\\server\share\Dept")
                    Assert.StartsWith("You have selected a network share.", boxes.Texts.Single())
                    ' There are two files of 2048 and 1024 bytes, so 3072 / 1024 = 3.00 KB, and
                    ' run.exe is the one blocked file.
                    Assert.Equal("2", form.txt_cntTotalFiles.Text)
                    Assert.Equal("3.00 KB", form.txt_sizTotalFiles.Text)
                    Assert.Equal("1", form.txt_cntBlockedFiles.Text)
                    Assert.Equal("\\server\share\Dept", NetShareReportNameDir)
                    ' After the scan the working folder is still empty and no mapped drive is left
                    ' in use, while the report name keeps the UNC form.
                    Assert.Empty(Directory.GetFileSystemEntries("."))
                    Assert.False(IsUsingMappedDrive)

                    ' A path that mixes "/" and "\" is refused, and that warning is the second box
                    ' text.
                    TypeAndEnter(form.txt_EnterDriveOrFolder, "\\server/share")
                    Assert.StartsWith("Network Path Invalid.", boxes.Texts(1))
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub TheDrillDownLabelsOpenTheRecordedFolders()
        Dim root As String = MakeTree()
        ' Adding extra.txt gives "a" three files against two in the root, so "a" alone holds the
        ' record for most files per folder.
        WriteFile(root, Path.Combine("a", "extra.txt"), 1)
        ' A shell script named explorer.exe, put first on the Unix PATH, logs each argument it is
        ' started with. The log shows which folder each label asked to open.
        Dim recorder As String = Path.Combine(NewFolder(), "explorer.exe")
        File.WriteAllText(recorder, "#!/bin/sh" & vbLf & "echo ""$1"" >> ""$0.log""" & vbLf)
        Process.Start("chmod", "+x " & recorder).WaitForExit()
        Dim searchPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Path.GetDirectoryName(recorder) & ":" & searchPath)
        Try
            Using form As DriveSightMain = StartFresh(), boxes As New MessageBoxAnswerer
                ' With no recorded paths, each label shows a box naming its record instead of
                ' starting a process.
                pathMaximumFileSize = "" : pathMaximumFolderDepth = "" : pathMaximumFilesPerFolder = ""
                For Each label As Label In {form.Label5, form.Label11, form.Label12}
                    Click(label)
                Next
                Assert.Equal({"Maximum File Size", "Maximum Folder Depth", "Maximum Files per Folder"}, boxes.Texts.Select(Function(text) text.Substring(0, text.IndexOf(" equals"))))

                TypeAndEnter(form.txt_EnterDriveOrFolder, root)
                Click(form.Btn_Analyze)
                Dim opened As New List(Of String)
                For Each label As Label In {form.Label5, form.Label11, form.Label12}
                    Click(label)
                    ' The process starts asynchronously, so the test polls the log for up to 100 ×
                    ' 50 ms = 5 s until a new line appears.
                    For wait As Integer = 1 To 100
                        If File.Exists(recorder & ".log") AndAlso File.ReadAllLines(recorder & ".log").Length > opened.Count Then Exit For
                        Threading.Thread.Sleep(50)
                    Next
                    opened.Add(File.ReadAllLines(recorder & ".log").Last())
                Next
                ' report.doc, the largest file, lies in the root. The deepest folder is a\b\c, and
                ' "a" holds the most files.
                Assert.Equal({root, Path.Combine(root, "a", "b", "c"), Path.Combine(root, "a")}, opened)
            End Using
        Finally
            ' PATH is restored even if the test fails, so later tests do not pick up the recording
            ' script.
            Environment.SetEnvironmentVariable("PATH", searchPath)
        End Try
    End Sub

End Class
