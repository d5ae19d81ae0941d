' Holds the form's analysis handlers: checking file extensions before they go into the category
' lists, taking a drive, folder or UNC path from the user, mapping a network share to a free drive
' letter if the user agrees, and running an analysis. The analysis first counts files to set the
' progress bar and then scans them. The Analyze button also serves as Cancel, and its caption
' picks which role a click plays. Form-level flags such as IsCurrentlyScanning,
' IsUsingMappedDrive, CancelRequest and IsInitializing pass state between the handlers. Two timers
' refresh the elapsed time, the scan rate and the general results while a run is active. The usual
' order is: the path box validates input and sets SelectedRootDir, Analyze resets the counters,
' counts, scans, and then releases any drive it mapped.
Option Strict Off
Option Explicit On

Imports System.IO


Partial Public Class DriveSightMain
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Normalizes a user-typed extension to a leading-dot form, validates it, and adds it to the
	''' list chosen by tmpAction. For example, "*.exe" loses the "*" and stays ".exe", while "docx"
	''' gains a dot and becomes ".docx". Only one leading asterisk is removed. An action string
	''' other than the three listed cases adds nothing and shows no message.
	''' </summary>
	Sub AddEntryToList(ByVal tmpAction As String, ByVal tmpExtension As String)
		
		Dim LeftOne As String
		Dim MidRest As String
		Dim IsValidExtension As Boolean
		IsValidExtension = True
		
		LeftOne = Strings.Left(tmpExtension, 1)
		MidRest = Mid(tmpExtension, 2)
		
		' LeftOne and MidRest are recomputed after each rewrite, so the later checks always see
		' the normalized string.
		If LeftOne = "*" Then
			tmpExtension = Mid(tmpExtension, 2)
			LeftOne = Strings.Left(tmpExtension, 1)
			MidRest = Mid(tmpExtension, 2)
		End If
		
		If LeftOne <> "." Then
			tmpExtension = "." & tmpExtension
			LeftOne = Strings.Left(tmpExtension, 1)
			MidRest = Mid(tmpExtension, 2)
		End If
		
		' The length includes the dot, so 2 to 5 characters may follow it. ".a" (2) and ".abcdef"
		' (7) are rejected; ".doc" (4) passes.
		If Len(tmpExtension) > 6 Or Len(tmpExtension) < 3 Then
			IsValidExtension = False
		End If
		
		If InStr(tmpExtension, ";") > 0 Then
			IsValidExtension = False
		End If
		
		If InStr(tmpExtension, ",") > 0 Then
			IsValidExtension = False
		End If
		
		' MidRest is everything after the leading dot, so a second dot makes a compound name such
		' as ".tar.gz" invalid.
		If InStr(MidRest, ".") > 0 Then
			IsValidExtension = False
		End If
		
		If InStr(tmpExtension, " ") > 0 Then
			IsValidExtension = False
		End If
		
		' The duplicate check runs before the validity result is used, so an extension already in
		' any category returns here with its own message, whether or not it is valid.
		If IsExtensionAlreadyListed(tmpExtension) Then
			MsgBox("File extension already listed in configuration." & ControlChars.NewLine & ControlChars.NewLine & "A file extension may only exist in one category at a time.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "DriveSight for SharePoint")
			Exit Sub
		End If
		
		If IsValidExtension Then
			Select Case tmpAction
				Case "AddBlockedFile"
					lst_BlockedFileTypes.Items.Add(tmpExtension)
					' After each add, the config is compared with the default again, so the notice
					' label and restore button follow the current list contents.
					If Not IsDefaultConfig() Then
						lbl_NonDefaultConfig.Visible = True
						lbl_DefaultConfigNotice.Text = "* Custom configuration selected"
						btn_RestoreDefaultConfig.Visible = True
					Else
						lbl_NonDefaultConfig.Visible = False
						lbl_DefaultConfigNotice.Text = "Default configuration selected"
						btn_RestoreDefaultConfig.Visible = False
					End If
				Case "AddFullyIndexableFile"
					lst_FullyIndexableFileTypes.Items.Add(tmpExtension)
					If Not IsDefaultConfig() Then
						lbl_NonDefaultConfig.Visible = True
						lbl_DefaultConfigNotice.Text = "* Custom configuration selected"
						btn_RestoreDefaultConfig.Visible = True
					Else
						lbl_NonDefaultConfig.Visible = False
						lbl_DefaultConfigNotice.Text = "Default configuration selected"
						btn_RestoreDefaultConfig.Visible = False
					End If
				Case "AddPartiallyIndexableFile"
					lst_PartiallyIndexableFileTypes.Items.Add(tmpExtension)
					If Not IsDefaultConfig() Then
						lbl_NonDefaultConfig.Visible = True
						lbl_DefaultConfigNotice.Text = "* Custom configuration selected"
						btn_RestoreDefaultConfig.Visible = True
					Else
						lbl_NonDefaultConfig.Visible = False
						lbl_DefaultConfigNotice.Text = "Default configuration selected"
						btn_RestoreDefaultConfig.Visible = False
					End If
			End Select
			
		Else
			MsgBox("Invalid File Extension." & ControlChars.NewLine & ControlChars.NewLine & "Please enter a valid extension, such as *.exe or *.doc.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "DriveSight for SharePoint")
		End If
	End Sub
	
	''' <summary>
	''' Enter in the blocked-file box acts like clicking its Add button and then empties the box,
	''' ready for the next entry.
	''' </summary>
	Private Sub txt_AddBlockedFile_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txt_AddBlockedFile.KeyDown
		If eventArgs.KeyCode = System.Windows.Forms.Keys.Enter Then
			btn_AddBlockedFile_Click(eventSender, eventArgs)
			txt_AddBlockedFile.Text = ""
		End If
	End Sub
	
	''' <summary>
	''' Marks the carriage-return character as handled so the text box does not process the Enter
	''' key after KeyDown has already acted on it.
	''' </summary>
	Private Sub txt_AddBlockedFile_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_AddBlockedFile.KeyPress
		If eventArgs.KeyChar = ControlChars.Cr Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Formats the time since ElapsedTimeStart as zero-padded components. For example, 1 hour, 5
	''' minutes and 9 seconds becomes "01h 05m 09s". It uses the Hours component of the TimeSpan,
	''' not its total hours.
	''' </summary>
	Shared Function CalcElapsedTime() As String
		Dim ElapsedTime As TimeSpan
		ElapsedTime = Now.Subtract(ElapsedTimeStart)
		
		Dim tmpHours As String
		Dim tmpMinutes As String
		Dim tmpSeconds As String
		
		tmpHours = ElapsedTime.Hours.ToString
		If Len(tmpHours) < 2 Then tmpHours = "0" & tmpHours
		
		tmpMinutes = ElapsedTime.Minutes.ToString
		If Len(tmpMinutes) < 2 Then tmpMinutes = "0" & tmpMinutes
		
		tmpSeconds = ElapsedTime.Seconds.ToString
		If Len(tmpSeconds) < 2 Then tmpSeconds = "0" & tmpSeconds
		
		CalcElapsedTime = tmpHours & "h " & tmpMinutes & "m " & tmpSeconds & "s"
	End Function
	
	''' <summary>
	''' Timer2 is enabled only after CountFiles returns, so general results are refreshed only
	''' during the scan phase.
	''' </summary>
	Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
		
		UpdateResultsGeneral()
		
	End Sub
	
	''' <summary>
	''' While Btn_Analyze is disabled, each tick toggles the status text visibility to make it
	''' blink. Otherwise, each tick shows the count of files scanned since the previous tick as the
	''' current rate, keeps the highest such count as the peak, and zeroes the counter so the next
	''' tick measures a new interval.
	''' </summary>
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		
		txt_ElapsedTime.Text = CalcElapsedTime()
		If Not Btn_Analyze.Enabled Then
			If txt_WorkingDirectoryStatus.Visible Then
				txt_WorkingDirectoryStatus.Visible = False
			Else
				txt_WorkingDirectoryStatus.Visible = True
			End If
		Else
			UpdateDriveSightText()
			' The peak is updated before the counter is zeroed; in the reverse order the last
			' interval's count would be lost. For example, interval counts of 120, then 340, then
			' 90 leave the peak at 340.
			If cntScannedSinceLastCheck > cntMAXScannedSinceLastCheck Then
				cntMAXScannedSinceLastCheck = cntScannedSinceLastCheck
			End If
			FileScanRate = FormatNumber(cntScannedSinceLastCheck, 0)
			lbl_ScanRateTop.Text = "Analyzing " & strIsDriveOrFolder & " at " & FileScanRate & " files/sec" & "    " & "(Peak Rate:  " & CStr(cntMAXScannedSinceLastCheck) & " files/sec)"
			
			
			cntScannedSinceLastCheck = 0
			
			Me.Focus()
			
			
		End If
	End Sub
	
	''' <summary>
	''' Returns the first letter from D through Z, with a colon, that no existing drive uses. Drive
	''' names from DriveInfo end in a backslash, so "F:" is compared as "F:\". With C:, D: and E:
	''' present, the result is "F:". On Error Resume Next makes the method skip any error and carry
	''' on.
	''' </summary>
	Shared Function GetDriveLetter() As String
		
		On Error Resume Next
		
		Dim DriveLetter As String
		Dim FoundConflict As Boolean
		
		Dim DriveLetterSearch As String
		Dim i As Integer

		Dim drives() As System.IO.DriveInfo = System.IO.DriveInfo.GetDrives
		Dim drive As DriveInfo

		DriveLetterSearch = "DEFGHIJKLMNOPQRSTUVWXYZ"
		
		For i = 1 To Len(DriveLetterSearch)
			FoundConflict = False
			DriveLetter = Mid(DriveLetterSearch, i, 1) & ":"
			For Each drive In drives
				If drive.Name = DriveLetter & "\" Then FoundConflict = True
			Next
			If Not FoundConflict Then
				GetDriveLetter = DriveLetter
				Exit Function
			End If
		Next
		
		
		' Reached only when every letter D through Z is taken. DriveLetter then still holds the
		' last candidate tried, "Z:".
		GetDriveLetter = DriveLetter
	End Function
	
	Private Sub txt_EnterDriveOrFolder_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txt_EnterDriveOrFolder.KeyDown
		' Only the Return key validates the input. Any other key disables Analyze at the end of
		' the method, so an edited path must be confirmed again.
		If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
			
			If IsCurrentlyScanning Then
				MsgBox("Analysis in progress." & ControlChars.NewLine & ControlChars.NewLine & "Cancel this analysis before starting a new one.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "DriveSight for SharePoint")
				Exit Sub
			End If
			
			Dim Target As String
			Dim WhackIt As Long
			Dim DRIVELETTER As String
			Dim lenSelectedRootDir As Long
			Dim UserSelectedRootDir As String
			
			' Typing this exact text, in any case, opens a CapacityPlan window instead of
			' validating a path.
			Select Case LCase(txt_EnterDriveOrFolder.Text)
				Case "$trilogy$"
					Dim CapPlan As New CapacityPlan
					CapPlan.Show()
					Exit Sub
			End Select
			
			
			
			'***********************************************
			'             Evaluate User Input               *
			'***********************************************
			
			Target = "\"
			UserSelectedRootDir = txt_EnterDriveOrFolder.Text
			NetShareReportNameDir = ""
			IsUsingMappedDrive = False
			' A UNC path containing ":" or "/" is rejected outright. Otherwise the share can only
			' be analyzed through a drive letter, either mapped here or mapped by the user
			' beforehand.
			If Strings.Left(UserSelectedRootDir, 2) = "\\" Then
				If InStr(UserSelectedRootDir, ":") > 0 Or InStr(UserSelectedRootDir, "/") > 0 Then
					MsgBox("Network Path Invalid." & ControlChars.NewLine & ControlChars.NewLine & "Please enter a valid path, or select the Browse button.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "DriveSight for SharePoint")
					Exit Sub
				End If
				DRIVELETTER = GetDriveLetter()
				Dim ShareUserChoice As MsgBoxResult = MsgBox("You have selected a network share." & ControlChars.NewLine & ControlChars.NewLine & "DriveSight can temporarily map this network resource to the next available drive letter, or you map the drive yourself." & ControlChars.NewLine & ControlChars.NewLine & "Temporarily map this share?", MsgBoxStyle.YesNo, "DriveSight")
				
				
				' On a successful mapping, the drive letter becomes SelectedRootDir and the UNC
				' text is kept in NetShareReportNameDir for display. The analysis then starts at
				' once by calling the Analyze handler. Because IsUsingMappedDrive is already True,
				' that handler skips its own mapping step.
				If ShareUserChoice = MsgBoxResult.Yes Then
					txt_WorkingDirectoryStatus.Text = "Attempting to map network drive - Please Stand By..."
					
					Cursor = System.Windows.Forms.Cursors.WaitCursor
					' DoEvents lets the status text and wait cursor repaint before MapDrive
					' blocks.
					Application.DoEvents()
					
					If MapDrive(DRIVELETTER, UserSelectedRootDir) Then
						IsUsingMappedDrive = True
						SelectedRootDir = DRIVELETTER
						MappedDriveLetter = DRIVELETTER
						NetShareReportNameDir = UserSelectedRootDir
						strIsDriveOrFolder = "Drive"
						txt_EnterDriveOrFolder.Text = NetShareReportNameDir
						Btn_Analyze.Enabled = True
						Btn_Analyze.Focus()
						txt_WorkingDirectoryStatus.Text = ""
						Cursor = System.Windows.Forms.Cursors.Default
						Btn_Analyze_Click(eventSender, eventArgs)
						Exit Sub
					Else
						IsUsingMappedDrive = False
						Cursor = System.Windows.Forms.Cursors.Default
						MsgBox("Unable to temporarily map network drive." & ControlChars.NewLine & ControlChars.NewLine & "Please enter a valid path (such as ""\\share\folder""), or try mapping the drive yourself before running DriveSight.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "DriveSight for SharePoint")
						Btn_Analyze.Enabled = False
						txt_WorkingDirectoryStatus.Text = ""
						Exit Sub
					End If
					
				Else
					MsgBox("Automatic mapping canceled." & ControlChars.NewLine & ControlChars.NewLine & "If you wish to analyze this network resource, please manually map it to a drive letter.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "DriveSight for SharePoint")
					Exit Sub
				End If
			End If
			
			' Short input is expanded to a drive root: "C" becomes "C:\" and "C:" becomes "C:\".
			If Len(UserSelectedRootDir) = 1 Then UserSelectedRootDir = UserSelectedRootDir & ":\"
			If Len(UserSelectedRootDir) = 2 Then UserSelectedRootDir = UserSelectedRootDir & "\"
			
			If Not System.IO.Directory.Exists(UserSelectedRootDir) Then
				MsgBox("Drive or folder does not exist." & ControlChars.NewLine & ControlChars.NewLine & "Please enter a valid path, or select the Browse button.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "DriveSight for SharePoint")
				Btn_Analyze.Enabled = False
				Exit Sub
			Else
				
				SelectedRootDir = UserSelectedRootDir
				' The input counts as a drive only when its first backslash is also its last
				' character. "C:\" has its backslash at position 3 of 3, so it is a Drive.
				' "C:\Data" has it at 3 of 7, so it is a Folder.
				WhackIt = InStr(SelectedRootDir, Target)
				lenSelectedRootDir = Len(SelectedRootDir)
				If WhackIt <> lenSelectedRootDir Then
					strIsDriveOrFolder = "Folder"
				Else
					strIsDriveOrFolder = "Drive"
				End If
				
				txt_EnterDriveOrFolder.Text = SelectedRootDir
				Btn_Analyze.Enabled = True
				Btn_Analyze.Focus()
			End If
			
		Else
			Btn_Analyze.Enabled = False
		End If
		
	End Sub
	
	Private Sub txt_EnterDriveOrFolder_MouseDoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles txt_EnterDriveOrFolder.MouseDoubleClick
		txt_EnterDriveOrFolder.SelectionStart = 0
		txt_EnterDriveOrFolder.SelectionLength = Len(txt_EnterDriveOrFolder.Text)
	End Sub
	
	Private Sub Btn_Analyze_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_Analyze.Click
		Dim DRIVELETTER As String
		Dim UserSelectedRootDir As String
		
		Me.Focus()
		
		
		
		' The button caption decides the role: "Cancel" while a run is active, anything else
		' starts a run.
		If Btn_Analyze.Text = "Cancel" Then
			
			' The extra prompt appears only while CountFiles is still running. Answering No leaves
			' the analysis running.
			If IsInitializing Then
				Dim UserWantsToCancelInit As MsgBoxResult = MsgBox("Is initialization taking a long time?" & ControlChars.NewLine & ControlChars.NewLine & "This can happen when the drive has gone to sleep, or when the drive is located across the WAN.  DriveSight works best under high-speed LAN conditions, so if this is a remote drive you may want to cancel and perform the analysis locally instead." & ControlChars.NewLine & ControlChars.NewLine & "CANCEL this analysis?", MsgBoxStyle.YesNo, "DriveSight for SharePoint")
				If UserWantsToCancelInit = MsgBoxResult.Yes Then
					UserCancelledInitialization = True
				Else
					Exit Sub
				End If
			End If
			
			Cursor = System.Windows.Forms.Cursors.WaitCursor
			Btn_Analyze.Enabled = False
			' CancelRequest and WasCancelled are set here, and the completion code in this method
			' checks WasCancelled to show "Analysis Cancelled." instead of the summary.
			CancelRequest = True
			WasCancelled = True
			btn_SelectFolder.Enabled = True
			txt_WorkingDirectoryStatus.Text = ""
			Timer1.Enabled = False
			Timer2.Enabled = False
			txt_WorkingDirectoryStatus.Text = "Analysis Cancelled."
			IsCurrentlyScanning = False
			btn_Report.Enabled = False
			btn_Report2.Enabled = False
			txt_ElapsedTime.Visible = False
			lbl_ScanRateTop.Visible = False
			ProgressBar1.Value = 0
			Me.Focus()
			
			If Not IsDefaultConfig() Then
				lbl_NonDefaultConfig.Visible = True
			Else
				lbl_NonDefaultConfig.Visible = False
			End If
			
			' IsUsingMappedDrive is cleared after unmapping, so the completion block below does
			' not try to release the same drive a second time.
			If IsUsingMappedDrive Then
				txt_WorkingDirectoryStatus.Text = "Releasing mapped network drive - Please Stand By..."
				Cursor = System.Windows.Forms.Cursors.WaitCursor
				UNMapDrive(MappedDriveLetter)
				Application.DoEvents()
				txt_WorkingDirectoryStatus.Text = ""
				Cursor = System.Windows.Forms.Cursors.Default
				IsUsingMappedDrive = False
				Me.Focus()
			End If
			
			txt_EnterDriveOrFolder.Enabled = True
			Btn_Analyze.Enabled = True
			Me.Focus()
			Cursor = System.Windows.Forms.Cursors.Default
			Exit Sub
			
		Else 'Analyze Button
			
			WasCancelled = False
			CancelRequest = False
			
			Me.Focus()
			
			' When the path-box handler has already mapped a share, the flag is set and mapping is
			' skipped. When the share is mapped here instead, the method exits after mapping
			' without starting, so the user must click Analyze again.
			If Not IsUsingMappedDrive Then
				UserSelectedRootDir = txt_EnterDriveOrFolder.Text
				NetShareReportNameDir = ""
				IsUsingMappedDrive = False
				If Strings.Left(UserSelectedRootDir, 2) = "\\" Then
					If InStr(UserSelectedRootDir, ":") > 0 Or InStr(UserSelectedRootDir, "/") > 0 Then
						MsgBox("Network Path Invalid." & ControlChars.NewLine & ControlChars.NewLine & "Please enter a valid path, or select the Browse button.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "DriveSight for SharePoint")
						Exit Sub
					End If
					DRIVELETTER = GetDriveLetter()
					Dim ShareUserChoice As MsgBoxResult = MsgBox("You have selected a network share." & ControlChars.NewLine & ControlChars.NewLine & "DriveSight can temporarily map this network resource to the next available drive letter, or you map the drive yourself." & ControlChars.NewLine & ControlChars.NewLine & "Temporarily map this share?", MsgBoxStyle.YesNo, "DriveSight")
					
					
					If ShareUserChoice = MsgBoxResult.Yes Then
						txt_WorkingDirectoryStatus.Text = "Attempting to map network drive - Please Stand By..."
						
						Cursor = System.Windows.Forms.Cursors.WaitCursor
						Application.DoEvents()
						
						If MapDrive(DRIVELETTER, UserSelectedRootDir) Then
							IsUsingMappedDrive = True
							SelectedRootDir = DRIVELETTER
							MappedDriveLetter = DRIVELETTER
							NetShareReportNameDir = UserSelectedRootDir
							strIsDriveOrFolder = "Drive"
							txt_EnterDriveOrFolder.Text = NetShareReportNameDir
							Btn_Analyze.Enabled = True
							Btn_Analyze.Focus()
							txt_WorkingDirectoryStatus.Text = ""
							Cursor = System.Windows.Forms.Cursors.Default
							Exit Sub
						Else
							IsUsingMappedDrive = False
							Cursor = System.Windows.Forms.Cursors.Default
							MsgBox("Unable to temporarily map network drive." & ControlChars.NewLine & ControlChars.NewLine & "Please enter a valid path (such as ""\\share\folder""), or try mapping the drive yourself before running DriveSight.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "DriveSight for SharePoint")
							Btn_Analyze.Enabled = False
							txt_WorkingDirectoryStatus.Text = ""
							Exit Sub
						End If
						
					Else
						MsgBox("Automatic mapping canceled." & ControlChars.NewLine & ControlChars.NewLine & "If you wish to analyze this network resource, please manually map it to a drive letter.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "DriveSight for SharePoint")
						Exit Sub
					End If
					
				End If
				
			End If
			
			' The caption switches to "Cancel" before the long-running work begins, so the next
			' click on the same button takes the cancel branch.
			Btn_Analyze.Text = "Cancel"
			UserCancelledInitialization = False
			AlreadyAskedUserToCancel = False
			btn_SelectFolder.Enabled = False
			Cursor = System.Windows.Forms.Cursors.WaitCursor
			
			ProgressBarValue = 0
			ProgressBar1.Value = ProgressBarValue
			' The counters are reset before LoadCurrentParameters and CountFiles, so totals from
			' an earlier run cannot leak into this one.
			ResetTextboxes()
			ResetVariables()
			Application.DoEvents()
			Refresh()
			
			
			'******************************************************
			'PRE-INITIALIZE STATS VARIABLES, reset to zero
			'******************************************************
			pathMaximumFileSize = ""
			pathMaximumFilesPerFolder = ""
			pathMaximumFolderDepth = ""
			
			lenSelectedRootDir = Len(SelectedRootDir)
			txt_ElapsedTime.Text = ""
			pathMaximumFilesPerFolder = ""
			pathMaximumFolderDepth = ""
			
			If IsUsingMappedDrive Then
				txt_EnterDriveOrFolder.Text = NetShareReportNameDir
			Else
				txt_EnterDriveOrFolder.Text = SelectedRootDir
			End If
			
			
			LoadCurrentParameters()
			
			btn_SelectFolder.Enabled = False
			lbl_ScanRateTop.Text = ""
			txt_ElapsedTime.Text = ""
			lbl_NonDefaultConfig.Visible = False
			lbl_ScanRateTop.Visible = True
			btn_Report.Enabled = False
			btn_Report2.Enabled = False
			txt_ElapsedTime.Visible = True
			IsCurrentlyScanning = True
			txt_EnterDriveOrFolder.Enabled = False
			
			'Start Timers
			ElapsedTimeStart = Now
			Timer1.Enabled = True
			
			'******************************************************
			'START THE ENGINE
			'******************************************************
			IsInitializing = True
			txt_WorkingDirectoryStatus.Text = ">>> Initializing Analysis - On large drives, this may take a few minutes..."
			' The file count becomes the progress bar's maximum, and a count below 1 is then
			' treated as nothing to analyze.
			ProgressBar1.Maximum = CountFiles(SelectedRootDir)
			IsInitializing = False
			Timer2.Enabled = True
			
			If IsUsingMappedDrive Then
				' This flag survives the IsUsingMappedDrive reset further down, so the report side
				' can still tell that the run used a mapped share.
				UsingMappedDriveForReport = True
			Else
				UsingMappedDriveForReport = False
			End If
			
			If ProgressBar1.Maximum < 1 Then
				MsgBox("No files found - analysis cancelled." & ControlChars.NewLine & ControlChars.NewLine & "Analyze a directory or folder and try again.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "DriveSight for SharePoint")
			ElseIf Not UserCancelledInitialization Then
				Application.DoEvents()
				' Analyze is re-enabled before ScanFiles so that, with its "Cancel" caption, it
				' can be clicked while the scan runs. Re-enabling it also stops Timer1 from
				' blinking the status text and switches it to rate updates.
				Btn_Analyze.Enabled = True
				txt_WorkingDirectoryStatus.Visible = True
				ScanFiles(SelectedRootDir)
			End If
			
		End If
		
		
		' This completion block runs after a finished scan, after a cancelled initialization, and
		' after the no-files message. It is not reached from the cancel branch, which exits early.
		Btn_Analyze.Enabled = True
		Timer1.Enabled = False
		Timer2.Enabled = False
		Me.Focus()
		Btn_Analyze.Text = "Analyze Now"
		UpdateDriveSightText()
		UpdateResultsGeneral()
		lbl_ScanRateTop.Visible = False
		txt_ElapsedTime.Visible = False
		' The timers are already stopped, so the elapsed time shown is the value from Timer1's
		' last tick.
		txt_WorkingDirectoryStatus.Text = "Analysis Complete:  Peak Rate = " & CStr(cntMAXScannedSinceLastCheck) & " files/sec       Total Elapsed Time:  " & txt_ElapsedTime.Text
		If WasCancelled Then txt_WorkingDirectoryStatus.Text = "Analysis Cancelled."
		
		' A share mapped for this run is released here, and the summary text is then restored
		' because the release message overwrote it.
		If IsUsingMappedDrive Then
			txt_WorkingDirectoryStatus.Text = "Releasing mapped network drive - Please Stand By..."
			Cursor = System.Windows.Forms.Cursors.WaitCursor
			UNMapDrive(MappedDriveLetter)
			Application.DoEvents()
			IsUsingMappedDrive = False
			txt_WorkingDirectoryStatus.Text = ""
			txt_WorkingDirectoryStatus.Text = "Analysis Complete:  Peak Rate = " & CStr(cntMAXScannedSinceLastCheck) & " files/sec       Total Elapsed Time:  " & txt_ElapsedTime.Text
			Cursor = System.Windows.Forms.Cursors.Default
			Application.DoEvents()
		End If
		
		
		Cursor = System.Windows.Forms.Cursors.Default
		IsCurrentlyScanning = False
		Application.DoEvents()
		CancelRequest = False
		txt_EnterDriveOrFolder.Enabled = True
		btn_SelectFolder.Enabled = True
		btn_Report.Enabled = True
		btn_Report2.Enabled = True
		
		' The custom-configuration marker, hidden while the run was active, is shown again if the
		' settings differ from the default.
		If Not IsDefaultConfig() Then
			lbl_NonDefaultConfig.Visible = True
		Else
			lbl_NonDefaultConfig.Visible = False
		End If
		
	End Sub
	
	''' <summary>
	''' Zeroes every count, size, category total, age bucket and folder statistic that a scan
	''' accumulates, including the scan-rate peak, so each run starts from nothing.
	''' </summary>
	Private Sub ResetVariables()
		cntTotalFiles = 0
		sizTotalFiles = 0
		cntBlockedFiles = 0
		sizBlockedFiles = 0
		cntFullyIndexableFiles = 0
		sizFullyIndexableFiles = 0
		cntPartiallyIndexableFiles = 0
		sizPartiallyIndexableFiles = 0
		cntNotBlockedNotIndexableFiles = 0
		sizNotBlockedNotIndexableFiles = 0
		cntScannedSinceLastCheck = 0
		cntMAXScannedSinceLastCheck = 0
		RunningTotalDocs = 0
		RunningTotalExcel = 0
		RunningTotalPPTs = 0
		RunningTotalPDFs = 0
		RunningTotalArchives = 0
		RunningTotalCABs = 0
		RunningTotalISOs = 0
		RunningTotalVHDs = 0
		RunningTotalImages = 0
		RunningTotalAudios = 0
		RunningTotalVideos = 0
		RunningTotalEXEs = 0
		RunningTotalSysFiles = 0
		RunningTotalTexts = 0
		RunningTotalXML = 0
		RunningTotalMDB = 0
		RunningTotalDrawings = 0
		cntRunningTotalDocs = 0
		cntRunningTotalExcel = 0
		cntRunningTotalPPTs = 0
		cntRunningTotalPDFs = 0
		cntRunningTotalArchives = 0
		cntRunningTotalCABs = 0
		cntRunningTotalISOs = 0
		cntRunningTotalVHDs = 0
		cntRunningTotalImages = 0
		cntRunningTotalAudios = 0
		cntRunningTotalVideos = 0
		cntRunningTotalEXEs = 0
		cntRunningTotalSysFiles = 0
		cntRunningTotalTexts = 0
		cntRunningTotalXML = 0
		cntRunningTotalMDB = 0
		cntRunningTotalDrawings = 0
		LargestFileSize = 0
		cntAgeLessThan90Days = 0
		cntAge3to12Months = 0
		cntAge1to3Years = 0
		cntAgeMoreThan3Years = 0
		cntMaximumFolderDepth = 0
		cntTotalFolders = 0
		cntMaximumFilesPerFolder = 0
		cntAverageFilesPerFolder = 0
		sizAgeLessThan90Days = 0
		sizAge3to12Months = 0
		sizAge1to3Years = 0
		sizAgeMoreThan3Years = 0
	End Sub
	
	''' <summary>
	''' Both report buttons stay disabled while the report window is created. ListReports runs after
	''' the window is shown, and then the buttons are re-enabled.
	''' </summary>
	Private Sub btn_Report_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Report.Click
		btn_Report.Enabled = False
		btn_Report2.Enabled = False
		Cursor = System.Windows.Forms.Cursors.WaitCursor
		Dim ReportForm As New ReportFormMain
		ReportForm.Show()
		Cursor = System.Windows.Forms.Cursors.Default
		ListReports()
		btn_Report.Enabled = True
		btn_Report2.Enabled = True
		Me.Focus()
	End Sub
	
	''' <summary>
	''' Switches the visible screen by passing the button's name to ShuffleScreens.
	''' </summary>
	Private Sub btn_Configure_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		ShuffleScreens("btn_Configure")
	End Sub
	
	''' <summary>
	''' Returns to the home screen through ShuffleScreens, using the button's name as the key.
	''' </summary>
	Private Sub btn_Home_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		ShuffleScreens("btn_Home")
	End Sub
End Class
