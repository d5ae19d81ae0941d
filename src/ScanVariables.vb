''' <summary>
''' The scan state that DriveSightMain, ReportFormMain and CapacityPlan share: the counters and
''' sizes of the last analysis, the folders that set its records, and the flags of a running scan.
''' </summary>
Module ScanVariables

    'Totals and records of the last analysis
    Public cntTotalFiles As Long
    Public sizTotalFiles As Long
    Public cntTotalFolders As Long
    Public cntAverageFilesPerFolder As String
    Public cntMaximumFilesPerFolder As Long
    Public cntMaximumFolderDepth As Long
    Public LargestFileSize As Long
    Public pathMaximumFileSize As String
    Public pathMaximumFilesPerFolder As String
    Public pathMaximumFolderDepth As String

    'Indexability groups
    Public cntBlockedFiles As Long
    Public sizBlockedFiles As Long
    Public cntFullyIndexableFiles As Long
    Public sizFullyIndexableFiles As Long
    Public cntPartiallyIndexableFiles As Long
    Public sizPartiallyIndexableFiles As Long
    Public cntNotBlockedNotIndexableFiles As Long
    Public sizNotBlockedNotIndexableFiles As Long

    'Age buckets
    Public cntAgeLessThan90Days As Long
    Public sizAgeLessThan90Days As Long
    Public cntAge3to12Months As Long
    Public sizAge3to12Months As Long
    Public cntAge1to3Years As Long
    Public sizAge1to3Years As Long
    Public cntAgeMoreThan3Years As Long
    Public sizAgeMoreThan3Years As Long

    'File type families: count and running size
    Public cntRunningTotalDocs, RunningTotalDocs As Long
    Public cntRunningTotalPPTs, RunningTotalPPTs As Long
    Public cntRunningTotalExcel, RunningTotalExcel As Long
    Public cntRunningTotalPDFs, RunningTotalPDFs As Long
    Public cntRunningTotalArchives, RunningTotalArchives As Long
    Public cntRunningTotalISOs, RunningTotalISOs As Long
    Public cntRunningTotalCABs, RunningTotalCABs As Long
    Public cntRunningTotalVHDs, RunningTotalVHDs As Long
    Public cntRunningTotalImages, RunningTotalImages As Long
    Public cntRunningTotalAudios, RunningTotalAudios As Long
    Public cntRunningTotalVideos, RunningTotalVideos As Long
    Public cntRunningTotalEXEs, RunningTotalEXEs As Long
    Public cntRunningTotalSysFiles, RunningTotalSysFiles As Long
    Public cntRunningTotalXML, RunningTotalXML As Long
    Public cntRunningTotalMDB, RunningTotalMDB As Long
    Public cntRunningTotalDrawings, RunningTotalDrawings As Long
    Public cntRunningTotalTexts, RunningTotalTexts As Long

    'The extension lists in use by a scan, filled by LoadCurrentParameters
    Public tmpBlockedFileTypes() As String
    Public tmpFullyIndexableFileTypes() As String
    Public tmpPartiallyIndexableFileTypes() As String

    'What is being analysed
    Public SelectedRootDir As String
    Public lenSelectedRootDir As Long
    Public strIsDriveOrFolder As String
    Public NetShareReportNameDir As String
    Public MappedDriveLetter As String
    Public IsUsingMappedDrive As Boolean
    Public UsingMappedDriveForReport As Boolean

    'Progress of a running scan
    Public IsCurrentlyScanning As Boolean
    Public IsInitializing As Boolean
    Public CancelRequest As Boolean
    Public WasCancelled As Boolean
    Public UserCancelledInitialization As Boolean
    Public AlreadyAskedUserToCancel As Boolean
    Public tmpCurrentWorkingDirectory As String
    Public PreviousDirectoryScanned As String
    Public ProgressBarValue As Integer
    Public cntScannedSinceLastCheck As Long
    Public cntMAXScannedSinceLastCheck As Long
    Public FileScanRate As String
    Public TodaysDate As Date
    Public ElapsedTimeStart As Date

    Public CurrentScreen As String
    Public ReportString As String

    ''' <summary>
    ''' Shows a byte count in the largest unit that keeps it at 1 or more, such as "512 Bytes",
    ''' "1.50 KB" or "2.00 GB". 0/0 (NaN, an average over no files) gives "0 Bytes".
    ''' </summary>
    Public Function SetBytes(ByVal Bytes As Double) As String
        If Double.IsNaN(Bytes) Then Bytes = 0
        Dim units() As String = {"Bytes", "KB", "MB", "GB", "TB"}
        Dim unit As Integer = 0
        Do While Bytes >= 1024 And unit < units.Length - 1
            Bytes = Bytes / 1024
            unit = unit + 1
        Loop
        If unit = 0 Then Return FormatNumber(Bytes, 0) & " Bytes"
        Return FormatNumber(Bytes, 2) & " " & units(unit)
    End Function

End Module
