' Sorts scanned files by extension into per-category counts and byte totals, and into one of four
' SharePoint indexing buckets: blocked, fully indexable, partially indexable, or neither.
' Configuration moves from My.Settings into the three list boxes (LoadSavedParameters), then into
' lowercased lookup arrays (LoadCurrentParameters), which the IsFile* functions scan for each
' file. On close, the list boxes are written back to My.Settings. The shared routines read and
' update counters and arrays held outside the methods. Form load must fill the list boxes before
' copying them into the arrays, or the lookups would see empty lists.
Option Explicit On

Partial Public Class DriveSightMain
    Inherits System.Windows.Forms.Form

#Region "     Routines for Parameter Post-Processing"

    ''' <summary>
    ''' Adds one to the count and tmpFileSize to the byte total of the category whose case the
    ''' extension matches. The extension must include its leading dot, as in ".png". For example, a
    ''' 2048-byte ".png" raises the image count by 1 and the image total by 2048. An extension with
    ''' no case leaves every counter unchanged.
    ''' </summary>
    Public Shared Sub UpdateDetailSection(ByVal tmpFileSize As Long, ByVal tmpFileExtension As String)

        ' With Resume Next, a statement that raises an error is skipped and the routine carries
        ' on. If one of a pair of updates fails, the count and total for that category can fall
        ' out of step.
        On Error Resume Next
        ' Several groups mix formats under one pair of counters, for example ".jar" and ".pst"
        ' with the CAB totals and ".gho"/".ghs" with the ISO totals. Moving an extension means
        ' changing both its count line and its size line together.
        Select Case tmpFileExtension
            'Word File Types
            Case ".doc"
                cntRunningTotalDocs += 1
                RunningTotalDocs += tmpFileSize
            Case ".docx"
                cntRunningTotalDocs += 1
                RunningTotalDocs += tmpFileSize
                'PowerPoint File Types
            Case ".ppt"
                cntRunningTotalPPTs += 1
                RunningTotalPPTs += tmpFileSize
            Case ".pptx"
                cntRunningTotalPPTs += 1
                RunningTotalPPTs += tmpFileSize
            Case ".pps"
                cntRunningTotalPPTs += 1
                RunningTotalPPTs += tmpFileSize
                'Excel File Types
            Case ".xls"
                cntRunningTotalExcel += 1
                RunningTotalExcel += tmpFileSize
            Case ".xlsx"
                cntRunningTotalExcel += 1
                RunningTotalExcel += tmpFileSize
                'Acrobat File Types
            Case ".pdf"
                cntRunningTotalPDFs += 1
                RunningTotalPDFs += tmpFileSize
                'Archive File Types
            Case ".zip"
                cntRunningTotalArchives += 1
                RunningTotalArchives += tmpFileSize
            Case ".rar"
                cntRunningTotalArchives += 1
                RunningTotalArchives += tmpFileSize
                'ISO File Types
            Case ".iso"
                cntRunningTotalISOs += 1
                RunningTotalISOs += tmpFileSize
            Case ".gho"
                cntRunningTotalISOs += 1
                RunningTotalISOs += tmpFileSize
            Case ".ghs"
                cntRunningTotalISOs += 1
                RunningTotalISOs += tmpFileSize
                'CAB File Types
            Case ".cab"
                cntRunningTotalCABs += 1
                RunningTotalCABs += tmpFileSize
            Case ".jar"
                cntRunningTotalCABs += 1
                RunningTotalCABs += tmpFileSize
            Case ".pst"
                cntRunningTotalCABs += 1
                RunningTotalCABs += tmpFileSize
                'VHD File Types
            Case ".vhd"
                cntRunningTotalVHDs += 1
                RunningTotalVHDs += tmpFileSize
            Case ".vmdk"
                cntRunningTotalVHDs += 1
                RunningTotalVHDs += tmpFileSize
                'Image File Types
            Case ".jpeg"
                cntRunningTotalImages += 1
                RunningTotalImages += tmpFileSize
            Case ".jpg"
                cntRunningTotalImages += 1
                RunningTotalImages += tmpFileSize
            Case ".bmp"
                cntRunningTotalImages += 1
                RunningTotalImages += tmpFileSize
            Case ".gif"
                cntRunningTotalImages += 1
                RunningTotalImages += tmpFileSize
            Case ".png"
                cntRunningTotalImages += 1
                RunningTotalImages += tmpFileSize
                'Audio File Types
            Case ".mp3"
                cntRunningTotalAudios += 1
                RunningTotalAudios += tmpFileSize
            Case ".wav"
                cntRunningTotalAudios += 1
                RunningTotalAudios += tmpFileSize
            Case ".wma"
                cntRunningTotalAudios += 1
                RunningTotalAudios += tmpFileSize
            Case ".aac"
                cntRunningTotalAudios += 1
                RunningTotalAudios += tmpFileSize
            Case ".m4a"
                cntRunningTotalAudios += 1
                RunningTotalAudios += tmpFileSize
            Case ".m4p"
                cntRunningTotalAudios += 1
                RunningTotalAudios += tmpFileSize
                'Video File Types
            Case ".mpg"
                cntRunningTotalVideos += 1
                RunningTotalVideos += tmpFileSize
            Case ".mpeg"
                cntRunningTotalVideos += 1
                RunningTotalVideos += tmpFileSize
            Case ".wmv"
                cntRunningTotalVideos += 1
                RunningTotalVideos += tmpFileSize
            Case ".avi"
                cntRunningTotalVideos += 1
                RunningTotalVideos += tmpFileSize
            Case ".mov"
                cntRunningTotalVideos += 1
                RunningTotalVideos += tmpFileSize
            Case ".rm"
                cntRunningTotalVideos += 1
                RunningTotalVideos += tmpFileSize
                'EXE File Types
            Case ".exe"
                cntRunningTotalEXEs += 1
                RunningTotalEXEs += tmpFileSize
            Case ".msi"
                cntRunningTotalEXEs += 1
                RunningTotalEXEs += tmpFileSize
                'SystemFile File Types
            Case ".dll"
                cntRunningTotalSysFiles += 1
                RunningTotalSysFiles += tmpFileSize
            Case ".sys"
                cntRunningTotalSysFiles += 1
                RunningTotalSysFiles += tmpFileSize
            Case ".dat"
                cntRunningTotalSysFiles += 1
                RunningTotalSysFiles += tmpFileSize
            Case ".bin"
                cntRunningTotalSysFiles += 1
                RunningTotalSysFiles += tmpFileSize
                'XML File Types
            Case ".xml"
                cntRunningTotalXML += 1
                RunningTotalXML += tmpFileSize
                'MDB File Types
            Case ".mdb"
                cntRunningTotalMDB += 1
                RunningTotalMDB += tmpFileSize
                'Common Drawing File Types
            Case ".psd"
                cntRunningTotalDrawings += 1
                RunningTotalDrawings += tmpFileSize
            Case ".psp"
                cntRunningTotalDrawings += 1
                RunningTotalDrawings += tmpFileSize
            Case ".dwg"
                cntRunningTotalDrawings += 1
                RunningTotalDrawings += tmpFileSize
            Case ".vsd"
                cntRunningTotalDrawings += 1
                RunningTotalDrawings += tmpFileSize
                'Plain Text File Types
            Case ".txt"
                cntRunningTotalTexts += 1
                RunningTotalTexts += tmpFileSize
            Case ".rtf"
                cntRunningTotalTexts += 1
                RunningTotalTexts += tmpFileSize
            Case ".csv"
                cntRunningTotalTexts += 1
                RunningTotalTexts += tmpFileSize
            Case ".log"
                cntRunningTotalTexts += 1
                RunningTotalTexts += tmpFileSize
        End Select

    End Sub

    ''' <summary>
    ''' The checks run in a fixed order: blocked, then fully, then partially, then the fallback. An
    ''' extension listed in more than one list is counted only in the first bucket it matches. Every
    ''' call adds to exactly one bucket, so the four counts always sum to the number of calls. For
    ''' example, if ".pdf" is in both the blocked and fully-indexable lists, a 500-byte pdf adds 1
    ''' and 500 to the blocked totals only.
    ''' </summary>
    Public Shared Sub UpdateSharePointCharacteristics(ByVal tmpFileSize As Long, ByVal tmpFileExtension As String)
        'Parse into:
        ' Index-Blocked versus Fully Indexable versus Partially Indexable versus Neither
        If IsFileBlocked(tmpFileExtension) Then
            'The file's extension is in the blocked list, therefore 
            'found files of this type will not be added to a SharePoint index
            cntBlockedFiles += 1
            sizBlockedFiles += tmpFileSize
        ElseIf IsFileFullyIndexable(tmpFileExtension) Then
            'The file's extension is in the fully-indexable list, therefore
            'found files of this type will be added to a SharePoint index
            'and the file content will be searched
            cntFullyIndexableFiles += 1
            sizFullyIndexableFiles += tmpFileSize
        ElseIf IsFilePartiallyIndexable(tmpFileExtension) Then
            'The file's extension is in the partially-indexable list, therefore
            'found files of this type will be added to a SharePoint index
            'but the file-content will NOT be searched
            cntPartiallyIndexableFiles += 1
            sizPartiallyIndexableFiles += tmpFileSize
        Else
            'The file will be added to a SharePoint index
            'But certain property values (i.e., it's contents) will not be indexed/searched
            cntNotBlockedNotIndexableFiles += 1
            sizNotBlockedNotIndexableFiles += tmpFileSize
        End If

    End Sub

    ''' <summary>
    ''' Scans tmpBlockedFileTypes from the start and returns True at the first exact match. If
    ''' nothing matches, the result set beforehand stays False. LoadCurrentParameters stores the
    ''' entries lowercased, so a caller passing ".PDF" will not match a stored ".pdf".
    ''' </summary>
    Public Shared Function IsFileBlocked(ByVal tmpFileExtension As String) As Boolean

        On Error Resume Next

        Dim a As Integer

        IsFileBlocked = False
        ' When the list box was empty, the array has upper bound -1, the loop body never runs, and
        ' the function returns False.
        For a = 0 To UBound(tmpBlockedFileTypes)
            If tmpFileExtension = tmpBlockedFileTypes(a) Then
                IsFileBlocked = True
                Exit Function
            End If
        Next

    End Function

    ''' <summary>
    ''' Works like IsFileBlocked but reads tmpFullyIndexableFileTypes, returning True on the first
    ''' exact match and False otherwise.
    ''' </summary>
    Public Shared Function IsFileFullyIndexable(ByVal tmpFileExtension As String) As Boolean

        On Error Resume Next

        Dim a As Integer

        IsFileFullyIndexable = False
        For a = 0 To UBound(tmpFullyIndexableFileTypes)
            If tmpFileExtension = tmpFullyIndexableFileTypes(a) Then
                IsFileFullyIndexable = True
                Exit Function
            End If
        Next

    End Function

    ''' <summary>
    ''' Works like IsFileBlocked but reads tmpPartiallyIndexableFileTypes. It is consulted only
    ''' after the blocked and fully-indexable checks fail.
    ''' </summary>
    Public Shared Function IsFilePartiallyIndexable(ByVal tmpFileExtension As String) As Boolean

        On Error Resume Next

        Dim a As Integer

        IsFilePartiallyIndexable = False
        For a = 0 To UBound(tmpPartiallyIndexableFileTypes)
            If tmpFileExtension = tmpPartiallyIndexableFileTypes(a) Then
                IsFilePartiallyIndexable = True
                Exit Function
            End If
        Next

    End Function

#End Region

#Region "     Routines for Configuration Success"

    ''' <summary>
    ''' Rebuilds the three lookup arrays from the current list box contents. Each array is sized to
    ''' Count - 1, so an empty list gives a zero-length array. The lookups read only these arrays,
    ''' so additions or removals in the list boxes affect classification only after this routine
    ''' runs again.
    ''' </summary>
    Public Sub LoadCurrentParameters()

        'Fill the arrays with the current listboxes
        Dim a As Integer = 0
        Dim b As Integer = 0
        Dim c As Integer = 0

        'Populate the tmpBlockedFileTypes array
        Dim uboundBlocked As Integer = lst_BlockedFileTypes.Items.Count - 1
        ReDim tmpBlockedFileTypes(uboundBlocked)
        For a = 0 To uboundBlocked
            ' LCase lets the lookup functions compare against lowercase entries, whatever case the
            ' user typed into the list.
            tmpBlockedFileTypes(a) = LCase(lst_BlockedFileTypes.Items(a).ToString)
        Next

        'Populate the tmpFullyIndexableFileTypes array
        Dim uboundIndexable As Integer = lst_FullyIndexableFileTypes.Items.Count - 1
        ReDim tmpFullyIndexableFileTypes(uboundIndexable)
        For b = 0 To uboundIndexable
            tmpFullyIndexableFileTypes(b) = LCase(lst_FullyIndexableFileTypes.Items(b).ToString)
        Next

        'Populate the tmpPartiallyIndexableFileTypes array
        Dim uboundPartial As Integer = lst_PartiallyIndexableFileTypes.Items.Count - 1
        ReDim tmpPartiallyIndexableFileTypes(uboundPartial)
        For c = 0 To uboundPartial
            tmpPartiallyIndexableFileTypes(c) = LCase(lst_PartiallyIndexableFileTypes.Items(c).ToString)
        Next

    End Sub

#End Region

#Region "     Load/Save Routines"

    ''' <summary>
    ''' Refills each list box from its settings collection, keeping the stored order. Entries are
    ''' added as stored, without lowercasing.
    ''' </summary>
    Private Sub LoadSavedParameters()

        Dim a As Integer
        Dim b As Integer
        Dim c As Integer

        ' Clearing first stops a repeat call from doubling the entries already shown.
        lst_BlockedFileTypes.Items.Clear()
        For a = 0 To My.Settings.stg_BlockedFiles.Count - 1
            lst_BlockedFileTypes.Items.Add(My.Settings.stg_BlockedFiles(a))
        Next

        lst_FullyIndexableFileTypes.Items.Clear()
        For b = 0 To My.Settings.stg_FullyIndexableFiles.Count - 1
            lst_FullyIndexableFileTypes.Items.Add(My.Settings.stg_FullyIndexableFiles(b))
        Next

        lst_PartiallyIndexableFileTypes.Items.Clear()
        For c = 0 To My.Settings.stg_PartiallyIndexableFiles.Count - 1
            lst_PartiallyIndexableFileTypes.Items.Add(My.Settings.stg_PartiallyIndexableFiles(c))
        Next

    End Sub

    ''' <summary>
    ''' Mirrors the three list boxes into their settings collections, then persists them. Clearing
    ''' each collection before adding means removed extensions do not survive in the saved settings.
    ''' </summary>
    Private Sub SaveUserSettings()

        Dim a As Integer
        Dim b As Integer
        Dim c As Integer

        My.Settings.stg_BlockedFiles.Clear()
        For a = 0 To lst_BlockedFileTypes.Items.Count - 1
            My.Settings.stg_BlockedFiles.Add(CStr(lst_BlockedFileTypes.Items(a)))
        Next

        My.Settings.stg_FullyIndexableFiles.Clear()
        For b = 0 To lst_FullyIndexableFileTypes.Items.Count - 1
            My.Settings.stg_FullyIndexableFiles.Add(CStr(lst_FullyIndexableFileTypes.Items(b)))
        Next

        My.Settings.stg_PartiallyIndexableFiles.Clear()
        For c = 0 To lst_PartiallyIndexableFileTypes.Items.Count - 1
            My.Settings.stg_PartiallyIndexableFiles.Add(CStr(lst_PartiallyIndexableFileTypes.Items(c)))
        Next

        'Flush to disk
        My.Settings.Save()
        ' Lets the form process pending window messages after the save. This routine is called
        ' from FormClosing.
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Releases the mapped drive first, if one is in use, and then saves the list boxes. No path
    ''' here cancels the close.
    ''' </summary>
    Private Sub DriveSightMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'Unmap all existing network drives if necessary
        If IsUsingMappedDrive Then
            UNMapDrive(MappedDriveLetter)
        End If

        SaveUserSettings()

    End Sub

#End Region

    ''' <summary>
    ''' Sets up the form in a fixed order. Saved settings go into the list boxes before
    ''' LoadCurrentParameters and IsDefaultConfig run, because both read those list boxes. The tmp
    ''' arrays therefore match the saved configuration before any scan.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Set the Width and Height of the report
        Me.Width = 1023
        Me.Height = 320

        'Set the default dialog
        CurrentScreen = "Analysis"

        'Set the textboxes drawings to be children to the resultPictureBox
        txt_cntFullyIndexableFiles.Parent = PictureBox2
        ' Once reparented, each text box's Location is measured from PictureBox2's top-left corner
        ' rather than the form's. Each box is also drawn on top of the picture box.
        txt_sizFullyIndexableFiles.Parent = PictureBox2
        txt_avgFullyIndexableFiles.Parent = PictureBox2
        txt_pctFullyIndexableFiles.Parent = PictureBox2
        txt_cntPartiallyIndexableFiles.Parent = PictureBox2
        txt_sizPartiallyIndexableFiles.Parent = PictureBox2
        txt_avgPartiallyIndexableFiles.Parent = PictureBox2
        txt_pctPartiallyIndexableFiles.Parent = PictureBox2
        txt_cntNotBlockedNotIndexedFiles.Parent = PictureBox2
        txt_sizNotBlockedNotIndexedFiles.Parent = PictureBox2
        txt_avgNotBlockedNotIndexedFiles.Parent = PictureBox2
        txt_pctNotBlockedNotIndexedFiles.Parent = PictureBox2
        txt_cntBlockedFiles.Parent = PictureBox2
        txt_sizBlockedFiles.Parent = PictureBox2
        txt_avgBlockedFiles.Parent = PictureBox2
        txt_pctBlockedFiles.Parent = PictureBox2
        txt_AgeLessThan90Days.Parent = PictureBox2
        txt_sizLessThan90Days.Parent = PictureBox2
        txt_avgLessThan90Days.Parent = PictureBox2
        txt_pctLessThan90Days.Parent = PictureBox2
        txt_Age3to12Months.Parent = PictureBox2
        txt_siz3to12Months.Parent = PictureBox2
        txt_avg3to12Months.Parent = PictureBox2
        txt_pct3to12Months.Parent = PictureBox2
        txt_Age1to3Years.Parent = PictureBox2
        txt_siz1to3Years.Parent = PictureBox2
        txt_avg1to3Years.Parent = PictureBox2
        txt_pct1to3Years.Parent = PictureBox2
        txt_AgeMoreThan3Years.Parent = PictureBox2
        txt_sizMoreThan3Years.Parent = PictureBox2
        txt_avgMoreThan3Years.Parent = PictureBox2
        txt_pctMoreThan3Years.Parent = PictureBox2

        'Load Parameters from My.Settings
        LoadSavedParameters()

        'Load the "FillAboutText" text into the RichTextBox
        FillAboutText()

        'Set the buttons
        btn_Analysis_New.Image = My.Resources.DS_Button_Analysis_Lit
        ' Only the Analysis button starts with its lit image, matching CurrentScreen being set to
        ' "Analysis" above.
        btn_About_New.Image = My.Resources.DS_Button_About_Plain
        btn_Configure_New.Image = My.Resources.DS_Button_Config_Plain
        btn_Reporting_New.Image = My.Resources.DS_Button_Reporting_Plain

        'Load the lists into tmpArrays
        LoadCurrentParameters()

        'Test for the Default Config
        If Not IsDefaultConfig() Then
            'User has a Non-Default Configuration
            lbl_NonDefaultConfig.Visible = True
            ' The notice, the marker label and the restore button always switch together. Custom
            ' shows all three cues, and default hides the marker and the button.
            lbl_DefaultConfigNotice.Text = "* Custom configuration selected"
            btn_RestoreDefaultConfig.Visible = True
        Else
            'Default Configuration
            lbl_NonDefaultConfig.Visible = False
            lbl_DefaultConfigNotice.Text = "Default configuration selected"
            btn_RestoreDefaultConfig.Visible = False
        End If

        'Set Todays Date
        TodaysDate = Now()

        'Set the initial cursor position
        txt_EnterDriveOrFolder.Focus()
        ' Putting focus in the entry box and selecting its whole text means the first keystroke
        ' replaces any existing entry.
        txt_EnterDriveOrFolder.SelectionStart = 0
        txt_EnterDriveOrFolder.SelectionLength = Len(txt_EnterDriveOrFolder.Text)

        'Reset textboxes
        ResetTextboxes()

        'Resize the banner
        ResizeBanners()

    End Sub

    ''' <summary>
    ''' Removes the selected blocked extension and refreshes the default/custom notice. It does not
    ''' rebuild tmpBlockedFileTypes. The removal reaches classification only after
    ''' LoadCurrentParameters runs, and reaches saved settings when the form closes.
    ''' </summary>
    Private Sub btn_RemoveBlockedFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_RemoveBlockedFile.Click

        'Bring main form into focus
        Me.Focus()

        'Make sure that a scan isn't currently in progress
        If IsCurrentlyScanning Then
            ' Blocking edits during a scan keeps the lists steady while files are being
            ' classified.
            MsgBox("Configuration cannot be changed while analysis is in progress.", vbInformation, "DriveSight for SharePoint")
            Exit Sub
        End If

        'Get the selected index and confirm that an entry is indeed selected
        Dim tmpIndex As Integer = lst_BlockedFileTypes.SelectedIndex
        ' SelectedIndex is -1 when no item is selected, so RemoveAt would have no valid index to
        ' use.
        If tmpIndex = -1 Then
            MsgBox("Please select a file extension to remove.", vbInformation + vbOKOnly, "DriveSight for SharePoint")
            Exit Sub
        End If

        'Otherwise, remove the selected entry
        lst_BlockedFileTypes.Items.RemoveAt(tmpIndex)

        'And update the configuration notice
        If Not IsDefaultConfig() Then
            'User has a Non-Default Configuration
            lbl_NonDefaultConfig.Visible = True
            lbl_DefaultConfigNotice.Text = "* Custom configuration selected"
            btn_RestoreDefaultConfig.Visible = True
        Else
            'Default Configuration
            lbl_NonDefaultConfig.Visible = False
            lbl_DefaultConfigNotice.Text = "Default configuration selected"
            btn_RestoreDefaultConfig.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Refuses during a scan, as the remove handler does. Otherwise it passes the typed text,
    ''' unchanged, to AddEntryToList with the "AddBlockedFile" key.
    ''' </summary>
    Private Sub btn_AddBlockedFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AddBlockedFile.Click

        'Bring main form into focus
        Me.Focus()

        'Make sure that a scan isn't currently in progress
        If IsCurrentlyScanning Then
            MsgBox("Configuration cannot be changed while analysis is in progress.", vbInformation, "DriveSight for SharePoint")
            Exit Sub
        End If

        'Update the blocked extension list
        AddEntryToList("AddBlockedFile", txt_AddBlockedFile.Text)

    End Sub

    ''' <summary>
    ''' Returns True if the extension appears in any of the three list boxes, and False when none
    ''' match, since the function result starts as False. The loops have no early exit, so all three
    ''' lists are always scanned. Entries are compared as they appear in the lists, without the
    ''' lowercasing LoadCurrentParameters applies to the arrays.
    ''' </summary>
    Private Function IsExtensionAlreadyListed(ByVal tmpExtension As String) As Boolean

        Dim a As Integer
        Dim b As Integer
        Dim c As Integer

        For a = 0 To lst_BlockedFileTypes.Items.Count - 1
            If lst_BlockedFileTypes.Items(a) = tmpExtension Then
                IsExtensionAlreadyListed = True
            End If
        Next

        For b = 0 To lst_FullyIndexableFileTypes.Items.Count - 1
            If lst_FullyIndexableFileTypes.Items(b) = tmpExtension Then
                IsExtensionAlreadyListed = True
            End If
        Next

        For c = 0 To lst_PartiallyIndexableFileTypes.Items.Count - 1
            If lst_PartiallyIndexableFileTypes.Items(c) = tmpExtension Then
                IsExtensionAlreadyListed = True
            End If
        Next

    End Function

End Class
