Imports System.IO

''' <summary>The rules that the jobs rest on, related cases grouped.</summary>
Public Class RuleTests

    <Fact>
    Public Sub ClassificationTakesBlockedThenFullyThenPartiallyIndexable()
        tmpBlockedFileTypes = {".one"}
        tmpFullyIndexableFileTypes = {".one", ".two"}
        tmpPartiallyIndexableFileTypes = {".two", ".three"}
        ' The counters are shared state, so they are zeroed before the five calls in order to
        ' leave the expected totals exactly 1, 1, 1 and 2.
        cntBlockedFiles = 0 : cntFullyIndexableFiles = 0 : cntPartiallyIndexableFiles = 0 : cntNotBlockedNotIndexableFiles = 0
        For Each extension As String In {".one", ".two", ".three", ".four", "one"}
            DriveSightMain.UpdateSharePointCharacteristics(10, extension)
        Next
        ' Extensions are matched in order, blocked then fully then partially indexable, so each
        ' file lands in exactly one counter: ".one" counts as blocked though also fully indexable,
        ' ".two" as fully though also partial, ".three" as partial, and ".four" and the dotless
        ' "one" as neither.
        Assert.Equal({1L, 1L, 1L, 2L}, {cntBlockedFiles, cntFullyIndexableFiles, cntPartiallyIndexableFiles, cntNotBlockedNotIndexableFiles})
    End Sub

    <Fact>
    Public Sub FilesFallIntoTheirAgeBuckets()
        Dim root As String = NewFolder()
        ' The expected totals put the bucket edges at 90, 365 and 1095 days: 90 still counts as
        ' under 90 days, 365 as 3 to 12 months, 1095 as 1 to 3 years, and the future-dated -5
        ' joins the youngest bucket.
        Dim ages As Integer() = {-5, 90, 91, 365, 366, 1095, 1096}
        For Each days As Integer In ages
            WriteFile(root, days & ".txt", 1, days)
        Next
        Using form As DriveSightMain = StartFresh()
            ' Zeroed after the form is created, so only these seven files are counted.
            cntAgeLessThan90Days = 0 : cntAge3to12Months = 0 : cntAge1to3Years = 0 : cntAgeMoreThan3Years = 0
            For Each days As Integer In ages
                form.ExamineFile(New FileInfo(Path.Combine(root, days & ".txt")))
            Next
        End Using
        Assert.Equal({2L, 2L, 2L, 1L}, {cntAgeLessThan90Days, cntAge3to12Months, cntAge1to3Years, cntAgeMoreThan3Years})
    End Sub

    <Fact>
    Public Sub ExtensionsAreNormalisedAndInvalidOnesRefused()
        Using form As DriveSightMain = StartFresh(), boxes As New MessageBoxAnswerer
            ' Three entries are kept, "abc" gaining a dot, "*.docz" losing its star, and ".ABC"
            ' kept apart from ".abc"; the other six are refused, each with its own message.
            For Each entry As String In {"abc", "*.docz", ".x", ".abcdef", ".a;b", ".a,b", ".a.b", ".a b", ".ABC"}
                TypeAndEnter(form.txt_AddBlockedFile, entry)
            Next
            ' Only what the test added is compared, by removing the default entries from the list.
            Dim added As String() = form.lst_BlockedFileTypes.Items.Cast(Of String)().Except(form.lst_BlockedFileTypesDEFAULT.Items.Cast(Of String)()).ToArray()
            Assert.Equal({".ABC", ".abc", ".docz"}, added.OrderBy(Function(x) x, StringComparer.Ordinal).ToArray())
            Assert.Equal(6, boxes.Texts.Count)
            Assert.All(boxes.Texts, Sub(text) Assert.StartsWith("Invalid File Extension.", text))

            ' While a scan is flagged, both adding and removing are refused; the Finally clears
            ' the shared flag so later tests are not blocked.
            IsCurrentlyScanning = True
            Try
                TypeAndEnter(form.txt_AddBlockedFile, ".new")
                form.lst_BlockedFileTypes.SelectedIndex = 0
                Click(form.btn_RemoveBlockedFile)
            Finally
                IsCurrentlyScanning = False
            End Try
            Assert.Equal("Configuration cannot be changed while analysis is in progress.", boxes.Texts(6))
            Assert.Equal("Configuration cannot be changed while analysis is in progress.", boxes.Texts(7))
            ' The defaults plus the three accepted extensions, since neither the add nor the
            ' remove took effect.
            Assert.Equal(88 + 3, form.lst_BlockedFileTypes.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub OnlyTheDefaultListsCountAsTheDefaultConfiguration()
        Using form As DriveSightMain = StartFresh()
            Assert.True(form.IsDefaultConfig())
            form.lst_FullyIndexableFileTypes.Items.RemoveAt(0)
            Assert.False(form.IsDefaultConfig())
            ' Re-adding ".doc" at the end restores the default, so an entry's position does not
            ' matter; an extra entry in any list does.
            form.lst_FullyIndexableFileTypes.Items.Add(".doc")
            Assert.True(form.IsDefaultConfig())
            form.lst_PartiallyIndexableFileTypes.Items.Add(".zzz")
            Assert.False(form.IsDefaultConfig())
        End Using
    End Sub

    <Fact>
    Public Sub AMissingPathOrAnEmptyFolderGivesItsMessage()
        Using form As DriveSightMain = StartFresh(), boxes As New MessageBoxAnswerer
            ' A path that does not exist leaves Analyze disabled and raises the first message.
            TypeAndEnter(form.txt_EnterDriveOrFolder, Path.Combine(NewFolder(), "missing"))
            Assert.False(form.Btn_Analyze.Enabled)
            TypeAndEnter(form.txt_EnterDriveOrFolder, NewFolder())
            Click(form.Btn_Analyze)
            Assert.StartsWith("Drive or folder does not exist.", boxes.Texts(0))
            Assert.StartsWith("No files found", boxes.Texts(1))
            ' An empty folder shows zero rather than failing on an average over no files.
            Assert.Equal("0 Bytes", form.txt_AverageFileSize.Text)
            Assert.Equal("0", form.txt_cntTotalFiles.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheCapacityPlanScalesTheIndexByAverageFileSize()
        Dim estimates As New List(Of String)
        For Each total As Long In {20000L, 150000L, 2000000L}
            ' With 100 files the averages are 200, 1500 and 20000 bytes, and the index shrinks
            ' from the whole total (20000 bytes) to 12% (18000) to 5% (100000), shown in 1024-byte
            ' KB.
            cntTotalFiles = 100
            sizTotalFiles = total
            Using plan As New CapacityPlan
                plan.Show()
                estimates.Add(plan.txt_IndexSize.Text)
            End Using
        Next
        Assert.Equal({"19.53 KB", "17.58 KB", "97.66 KB"}, estimates)
    End Sub

    <Fact>
    Public Sub TheReportIsNamedAfterTheFolderOrTheShare()
        InNewWorkingFolder(
            Sub()
                strIsDriveOrFolder = "Folder"
                ' A browsed path, a typed Windows path, and a mapped drive whose share path names
                ' the report.
                For Each source As String() In {({"/srv/Browsed", ""}), ({"C:\Data\Typed", ""}), ({"D:", "\\server\share\Dept"})}
                    SelectedRootDir = source(0)
                    NetShareReportNameDir = source(1)
                    UsingMappedDriveForReport = source(1) <> ""
                    Using report As New ReportFormMain
                        report.Show()
                    End Using
                Next
                ' The mapped-drive flag is shared, so it is cleared for later tests.
                UsingMappedDriveForReport = False
                ' The report's name is the third underscore-separated field of each file in
                ' Reports.
                Dim names = Directory.GetFiles("Reports").Select(Function(name) Path.GetFileName(name).Split("_"c)(2))
                Assert.Equal({"Browsed", "Dept", "Typed"}, names.OrderBy(Function(name) name).ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub ASecondTypedFolderIsStillAFolder()
        Using form As DriveSightMain = StartFresh()
            TypeAndEnter(form.txt_EnterDriveOrFolder, NewFolder())
            TypeAndEnter(form.txt_EnterDriveOrFolder, NewFolder())
            ' Entering a second folder keeps the shared kind as "Folder".
            Assert.Equal("Folder", strIsDriveOrFolder)
        End Using
    End Sub

End Class
