Option Explicit On
Option Strict Off

Imports System.ComponentModel
Imports System.Threading
Imports System.IO
Imports System.Security

Partial Public Class DriveSightMain
    Inherits System.Windows.Forms.Form

    Public Function CountFiles(ByVal rootDirectory As String) As Integer
        ' An unreadable folder raises an error here; execution carries on past it, so that folder
        ' adds no files to the count.
        On Error Resume Next
        ' Once initialization is cancelled, every remaining call returns 0, and the recursion
        ' winds down without listing any more folders.
        If UserCancelledInitialization = True Then
            CountFiles = 0
            Exit Function
        End If

        ' Lets pending window events run during the recursion, so the form stays responsive and a
        ' cancel can take effect.
        Application.DoEvents()
        Dim fileCount As Integer = 0
        fileCount = System.IO.Directory.GetFiles(rootDirectory).Length()

        'Loop through each child directory and call this function recursively to count the files in each directory
        Dim childDirectory As String
        For Each childDirectory In System.IO.Directory.GetDirectories(rootDirectory)
            fileCount = CountFiles(childDirectory) + fileCount
        Next
        CountFiles = fileCount
    End Function

    Public Function ScanFiles(ByVal rootDirectory As String)

        On Error Resume Next

        Dim fileCount As Integer = 0

        ' The cancel check comes before the folder is examined, so a cancelled scan adds nothing
        ' more to the totals.
        If CancelRequest = True Then
            Application.DoEvents()
            Btn_Analyze.Text = "Analyze Now"
            ProgressBar1.Value = 0

            Exit Function
        End If

        fileCount = System.IO.Directory.GetFiles(rootDirectory).Length()
        PreviousDirectoryScanned = rootDirectory
        ExamineDirectory(rootDirectory)

        Dim subDirectories() As String = System.IO.Directory.GetDirectories(rootDirectory)
        Dim index As Integer
        Dim currentDirectory As String

        For index = 0 To subDirectories.Length - 1

            If CancelRequest = True Then
                Application.DoEvents()
                Btn_Analyze.Text = "Analyze Now"
                ProgressBar1.Value = 0

                Exit For
            End If

            ' The return value is the recursive file total; each folder's statistics are gathered
            ' by ExamineDirectory as a side effect.
            fileCount = ScanFiles(subDirectories(index)) + fileCount
            currentDirectory = subDirectories(index)

            If PreviousDirectoryScanned <> currentDirectory Then
                PreviousDirectoryScanned = currentDirectory
            End If

        Next
        ScanFiles = fileCount
    End Function

    Public Function ExamineDirectory(ByVal tmpCurrentDirectory As String)

        On Error Resume Next

        tmpCurrentWorkingDirectory = tmpCurrentDirectory

        ' The root folder is counted here too, which is why the average and the folder total
        ' subtract 1.
        cntTotalFolders = cntTotalFolders + 1

        'Trim the directory to a maximum of 85 characters
        If Len(tmpCurrentWorkingDirectory) > 85 Then
            tmpCurrentWorkingDirectory = Strings.Left(tmpCurrentWorkingDirectory, 85) & " ..."
        End If

        'Get information about the total maximum folder depth and the maximum number of files in a single folder
        cntMaximumFolderDepth = CountSubDirectories(tmpCurrentDirectory)

        'Initialize the DirectoryInfo object prior to calling the GetFiles method for the current directory
        Dim currentDirectoryInfo As New DirectoryInfo(tmpCurrentDirectory)

        Dim files() As FileInfo
        Dim currentFile As FileInfo
        Dim fileCount As Integer

        'Call GetFiles and, for each file returned from that method, call the ExamineFile function
        files = currentDirectoryInfo.GetFiles("*.*")

        fileCount = files.Length()
        ' Strictly greater, so on a tie the first folder reached keeps the record.
        If fileCount > cntMaximumFilesPerFolder Then
            cntMaximumFilesPerFolder = fileCount
            pathMaximumFilesPerFolder = tmpCurrentDirectory
        End If

        For Each currentFile In files

            ' Files left in a folder after a cancel are skipped, while the folder itself has
            ' already been counted.
            If CancelRequest = False Then
                ExamineFile(currentFile)
            End If
        Next
    End Function

    'Enumerates the number of directories in the file path
    Public Shared Function CountSubDirectories(ByVal tmpCurrentDirectory As String) As Long

        On Error Resume Next

        Application.DoEvents()
        Dim charIndex As Integer
        Dim depth As Long

        If Len(tmpCurrentDirectory) > lenSelectedRootDir Then

            ' Counting starts at the last character of the root path, so the root itself scores 0.
            ' For example, with root "C:\Data" (length 7), "C:\Data\A\B" scans "a\A\B" and gives
            ' depth 2.
            For charIndex = lenSelectedRootDir To Len(tmpCurrentDirectory)

                Dim tmpChar As String
                tmpChar = Mid(tmpCurrentDirectory, charIndex, 1)
                If tmpChar = "\" Or tmpChar = "/" Then
                    depth = depth + 1
                End If
            Next
        End If


        If depth > cntMaximumFolderDepth Then
            cntMaximumFolderDepth = depth
            pathMaximumFolderDepth = tmpCurrentDirectory
        End If
        ' Returns the deepest level seen so far, and the path that set it, across the whole scan.
        CountSubDirectories = cntMaximumFolderDepth
    End Function

    Public Function IsDefaultConfig() As Boolean

        On Error GoTo L0

        Dim invalid As Boolean
        Dim index As Integer

        For index = 0 To lst_BlockedFileTypes.Items.Count - 1
            ' This list is compared position by position, so the same extensions in a different
            ' order still count as changed. A current list longer than its default runs past the
            ' default items and raises an error, which lands at L0 and returns False.
            If lst_BlockedFileTypes.Items(index) <> lst_BlockedFileTypesDEFAULT.Items(index) Then
                invalid = True
            End If
        Next
        ' The loop above only covers the current list's length, so this check catches a current
        ' list that is shorter than its default.
        If lst_BlockedFileTypes.Items.Count <> lst_BlockedFileTypesDEFAULT.Items.Count Then
            invalid = True
        End If

        For index = 0 To lst_FullyIndexableFileTypes.Items.Count - 1
            If lst_FullyIndexableFileTypes.Items(index) <> lst_FullyIndexableFileTypesDEFAULT.Items(index) Then
                invalid = True
            End If
        Next
        If lst_FullyIndexableFileTypes.Items.Count <> lst_FullyIndexableFileTypesDEFAULT.Items.Count Then
            invalid = True
        End If

        For index = 0 To lst_PartiallyIndexableFileTypes.Items.Count - 1
            If lst_PartiallyIndexableFileTypes.Items(index) <> lst_PartiallyIndexableFileTypesDEFAULT.Items(index) Then
                invalid = True
            End If
        Next
        If lst_PartiallyIndexableFileTypes.Items.Count <> lst_PartiallyIndexableFileTypesDEFAULT.Items.Count Then
            invalid = True
        End If


        If invalid = True Then
            IsDefaultConfig = False
        Else
            IsDefaultConfig = True
        End If
        Exit Function

L0:
        IsDefaultConfig = False
    End Function

    Public Function ExamineFile(ByVal tmpCurrentFileInfo As FileInfo)

        On Error Resume Next

        Application.DoEvents()

        Dim ageInDays As Long
        Dim lastWriteTime As DateTime
        Const cntDaysInAYear As Long = 365      'Number of days in a year
        Const cntDaysInThreeYears As Long = 1095    'Number of days in three years
        Const cntDaysInThreeMonths As Long = 91 'Number of Days in three months

        'Get General Information about the current file
        Dim tmpCurrentExtension As String = LCase(tmpCurrentFileInfo.Extension)
        Dim tmpCurrentFileSize As Long = tmpCurrentFileInfo.Length()
        lastWriteTime = tmpCurrentFileInfo.LastWriteTime

        'Check to see if this has the largest file encountered so far
        If tmpCurrentFileSize > LargestFileSize Then
            LargestFileSize = tmpCurrentFileSize
            ' This stores the folder that holds the largest file, not the file's own path.
            pathMaximumFileSize = tmpCurrentFileInfo.Directory.ToString
        End If

        'Get Age Group Information about the current file
        cntScannedSinceLastCheck = cntScannedSinceLastCheck + 1

        'Get the difference in Days between the last write date and todays date and determine which age bucket this is List in
        ageInDays = DateDiff(DateInterval.Day, lastWriteTime, TodaysDate)

        ' Buckets run under 91 days, 91 to 365, 366 to 1095, and over 1095. A last-write time in
        ' the future gives a negative age, which falls into the first bucket.
        Select Case ageInDays
            Case Is < cntDaysInThreeMonths          'Set the value for Days less than 3 months
                cntAgeLessThan90Days = cntAgeLessThan90Days + 1
                sizAgeLessThan90Days = sizAgeLessThan90Days + tmpCurrentFileSize
            Case cntDaysInThreeMonths To cntDaysInAYear     'Set the value for Days from 3 months to 1 year 
                cntAge3to12Months = cntAge3to12Months + 1
                sizAge3to12Months = sizAge3to12Months + tmpCurrentFileSize
            Case cntDaysInAYear + 1 To cntDaysInThreeYears       'Set the value for Days from 1 year, 1 day to 3 years
                cntAge1to3Years = cntAge1to3Years + 1
                sizAge1to3Years = sizAge1to3Years + tmpCurrentFileSize
            Case Is > cntDaysInThreeYears                       'Set the value for Days from 3 years to older
                cntAgeMoreThan3Years = cntAgeMoreThan3Years + 1
                sizAgeMoreThan3Years = sizAgeMoreThan3Years + tmpCurrentFileSize
        End Select

        'Get Totals for the dataset
        cntTotalFiles = cntTotalFiles + 1
        sizTotalFiles = sizTotalFiles + tmpCurrentFileSize

        'Increment ProgressBar
        ProgressBarValue = ProgressBarValue + 1
        ' ProgressBar.Value must stay within the bar's range; an out-of-range value raises an
        ' error, and On Error Resume Next skips the assignment.
        ProgressBar1.Value = ProgressBarValue

        'Calculate the average number of files per folder
        If cntTotalFolders > 1 Then
            ' The root is left out of the folder count. For example, 10 files with cntTotalFolders
            ' at 3 (root plus 2) gives 10 / 2 = 5.
            cntAverageFilesPerFolder = FormatNumber(cntTotalFiles / (cntTotalFolders - 1), 0)
        Else
            cntAverageFilesPerFolder = cntTotalFiles
        End If

        'Now add this file to it's appropriate category based on it's extension
        UpdateDetailSection(tmpCurrentFileSize, tmpCurrentExtension)        'Add file to the File Type Characteristics listboxes

        'Determine the Indexability of a file
        UpdateSharePointCharacteristics(tmpCurrentFileSize, tmpCurrentExtension)    'Update the Indexable Characteristics of the file extensions
    End Function

    Public Sub UpdateResultsGeneral()
        On Error Resume Next
        txt_WorkingDirectoryStatus.Text = "Currently analyzing:  " & tmpCurrentWorkingDirectory
        txt_cntTotalFiles.Text = cntTotalFiles
        txt_sizTotalFiles.Text = SetBytes(sizTotalFiles)

        ' With no files scanned this divides 0 by 0, which SetBytes shows as 0 Bytes.
        txt_AverageFileSize.Text = SetBytes(sizTotalFiles / cntTotalFiles)
        If txt_AverageFileSize.Text = "" Then txt_AverageFileSize.Text = "0 Bytes"

        txt_AvgFilesPerFolder.Text = cntAverageFilesPerFolder
        If txt_AvgFilesPerFolder.Text = "" Then txt_AvgFilesPerFolder.Text = "0 Bytes"

        txt_MaximumFileSize.Text = SetBytes(LargestFileSize)

        txt_TotalNumberOfFolders.Text = cntTotalFolders - 1
        ' cntTotalFolders is 0 before any folder has been examined, which would otherwise show as
        ' -1.
        If txt_TotalNumberOfFolders.Text = "-1" Then txt_TotalNumberOfFolders.Text = "0"
        txt_MaxFilesPerFolder.Text = cntMaximumFilesPerFolder
        txt_MaxFolderDepth.Text = cntMaximumFolderDepth
    End Sub

End Class
