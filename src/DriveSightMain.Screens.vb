' Screen switching, layout and small event handlers for the main form. Four navigation buttons
' call ShuffleScreens, which shows one of four panels, sets CurrentScreen and the button images,
' and refreshes the reports listing. CurrentScreen is shared state that the hover handlers read so
' they do not repaint the lit button. ResizeBanners sizes the banners from AutoScroll, so
' ShuffleScreens and the Resize handler set AutoScroll before calling it. The configuration
' handlers edit the file-type lists, refuse changes while IsCurrentlyScanning is set, and recheck
' IsDefaultConfig after each edit; two shared functions map and unmap a network drive through
' native Windows connection calls.
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft
Imports System.Drawing.Bitmap

Partial Public Class DriveSightMain
    Inherits System.Windows.Forms.Form

#Region "Dim Variables"

#End Region

#Region "Main Form Declarations, Procedures, Subs, etc."

    ''' <summary>
    ''' Opens the folder path recorded for the largest file, or explains why there is none. An empty
    ''' txt_cntTotalFiles means no analysis has run. Any other text, including the "0" written by
    ''' ResetTextboxes, means an analysis ran and found nothing, so after a reset the second message
    ''' appears rather than the first.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

        ' VB string equality treats Nothing and an empty string alike, so a path that was never
        ' assigned also takes this branch.
        If pathMaximumFileSize = "" Then
            If txt_cntTotalFiles.Text = vbNullString Then
                MsgBox("Information not available until an analysis has been performed." _
                       & vbNewLine & vbNewLine _
                       & "Analyze a directory or folder and try again.", MsgBoxStyle.Information, "DriveSight for SharePoint")
            Else
                MsgBox("Maximum File Size equals zero." & vbNewLine & vbNewLine & "No files were detected.", MsgBoxStyle.Information, "DriveSight for SharePoint")
            End If
            Exit Sub
        Else
            ' The stored path is passed as Explorer's argument, so Explorer opens that location
            ' directly.
            Process.Start("explorer.exe", pathMaximumFileSize)
        End If

    End Sub

    ''' <summary>
    ''' Same two-level check as Label5_Click, but for the path stored for the deepest folder. The
    ''' zero message here speaks of subdirectories rather than files.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

        If pathMaximumFolderDepth = "" Then
            If txt_cntTotalFiles.Text = vbNullString Then
                MsgBox("Information not available until an analysis has been performed." _
                       & vbNewLine & vbNewLine _
                       & "Analyze a directory or folder and try again.", MsgBoxStyle.Information, "DriveSight for SharePoint")
            Else
                MsgBox("Maximum Folder Depth equals zero." & vbNewLine & vbNewLine & "No subdirectories were detected.", MsgBoxStyle.Information, "DriveSight for SharePoint")
            End If
            Exit Sub
        Else
            Process.Start("explorer.exe", pathMaximumFolderDepth)
        End If

    End Sub

    ''' <summary>
    ''' Same two-level check again, for the path stored for the folder holding the most files.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

        If pathMaximumFilesPerFolder = "" Then
            If txt_cntTotalFiles.Text = vbNullString Then
                MsgBox("Information not available until an analysis has been performed." _
                       & vbNewLine & vbNewLine _
                       & "Analyze a directory or folder and try again.", MsgBoxStyle.Information, "DriveSight for SharePoint")
            Else
                MsgBox("Maximum Files per Folder equals zero." & vbNewLine & vbNewLine & "No files were detected.", MsgBoxStyle.Information, "DriveSight for SharePoint")
            End If
            Exit Sub
        Else
            Process.Start("explorer.exe", pathMaximumFilesPerFolder)
        End If

    End Sub

    ''' <summary>
    ''' Returns every summary and detail field to its zero text: counts to "0", sizes and averages
    ''' to "0 Bytes", percentages to "0%". Because txt_cntTotalFiles becomes "0" rather than empty,
    ''' the label click handlers afterwards report zero results instead of asking for an analysis.
    ''' </summary>
    Public Sub ResetTextboxes()
        txt_cntTotalFiles.Text = "0"
        txt_sizTotalFiles.Text = "0 Bytes"
        txt_AverageFileSize.Text = "0 Bytes"
        txt_MaximumFileSize.Text = "0 Bytes"
        txt_TotalNumberOfFolders.Text = "0"
        txt_AvgFilesPerFolder.Text = "0"
        txt_MaxFolderDepth.Text = "0"
        txt_MaxFilesPerFolder.Text = "0"
        txt_cntFullyIndexableFiles.Text = "0"
        txt_cntPartiallyIndexableFiles.Text = "0"
        txt_cntNotBlockedNotIndexedFiles.Text = "0"
        txt_cntBlockedFiles.Text = "0"
        txt_AgeLessThan90Days.Text = "0"
        txt_Age3to12Months.Text = "0"
        txt_Age1to3Years.Text = "0"
        txt_AgeMoreThan3Years.Text = "0"
        txt_sizFullyIndexableFiles.Text = "0 Bytes"
        txt_sizPartiallyIndexableFiles.Text = "0 Bytes"
        txt_sizNotBlockedNotIndexedFiles.Text = "0 Bytes"
        txt_sizBlockedFiles.Text = "0 Bytes"
        txt_sizLessThan90Days.Text = "0 Bytes"
        txt_siz3to12Months.Text = "0 Bytes"
        txt_siz1to3Years.Text = "0 Bytes"
        txt_sizMoreThan3Years.Text = "0 Bytes"
        txt_avgFullyIndexableFiles.Text = "0 Bytes"
        txt_avgPartiallyIndexableFiles.Text = "0 Bytes"
        txt_avgNotBlockedNotIndexedFiles.Text = "0 Bytes"
        txt_avgBlockedFiles.Text = "0 Bytes"
        txt_avgLessThan90Days.Text = "0 Bytes"
        txt_avg3to12Months.Text = "0 Bytes"
        txt_avg1to3Years.Text = "0 Bytes"
        txt_avgMoreThan3Years.Text = "0 Bytes"
        txt_pctFullyIndexableFiles.Text = "0%"
        txt_pctPartiallyIndexableFiles.Text = "0%"
        txt_pctNotBlockedNotIndexedFiles.Text = "0%"
        txt_pctBlockedFiles.Text = "0%"
        txt_pctLessThan90Days.Text = "0%"
        txt_pct3to12Months.Text = "0%"
        txt_pct1to3Years.Text = "0%"
        txt_pctMoreThan3Years.Text = "0%"


        'Loop through all controls on the tab
        For Each ctrl As Control In pnl_Details.Controls
            ' Only direct children of pnl_Details are visited. Detail textboxes placed inside a
            ' nested container there would keep their old text.
            If TypeOf ctrl Is TextBox Then
                Dim txt As TextBox = DirectCast(ctrl, TextBox)
                Dim strThisName As String = txt.Name
                ' InStr with a binary compare is case-sensitive and matches the fragment anywhere
                ' in the name, not just at the start. A textbox whose name contains none of the
                ' four fragments is left unchanged. For example, any name containing txt_det_siz
                ' gets "0 Bytes".
                If InStr(strThisName, "txt_det_siz", CompareMethod.Binary) > 0 Then
                    txt.Text = "0 Bytes"
                ElseIf InStr(strThisName, "txt_det_avg", CompareMethod.Binary) > 0 Then
                    txt.Text = "0 Bytes"
                ElseIf InStr(strThisName, "txt_det_pct", CompareMethod.Binary) > 0 Then
                    txt.Text = "0%"
                ElseIf InStr(strThisName, "txt_det_cnt", CompareMethod.Binary) > 0 Then
                    txt.Text = "0"
                End If
            End If
        Next ctrl

    End Sub

    ''' <summary>
    ''' Stretches the main banner and the second sub-header piece to match the form width. It reads
    ''' AutoScroll, not whether a scrollbar is actually showing, so callers must set AutoScroll
    ''' first. With AutoScroll off and Width 1200, the banner is 1183 and the stretch 181. With
    ''' AutoScroll on and Width 1200, the banner is 1167 and the stretch 165. With AutoScroll on and
    ''' Width 1022, the banner is 1005 and the stretch 3, because the larger deduction applies only
    ''' above 1022.
    ''' </summary>
    Public Sub ResizeBanners()
        Dim intNewBannerWidth As Integer
        Dim scrollbarPresent As Boolean

        scrollbarPresent = AutoScroll

        'Resize vertical banner
        If scrollbarPresent = False Then
            'The vertical scrollbar is not present.  
            intNewBannerWidth = Me.Width - 17
            pnl_MainBanner.Width = intNewBannerWidth  'set width of main vertical banner
            pnl_SubHeaderStretch2.Width = intNewBannerWidth - 1002
            pnl_MainBanner.Select() 'set vertical scrollbar to top of screen
            ' Every branch ends with focus on the drive-or-folder textbox, so each resize moves
            ' focus there.
            txt_EnterDriveOrFolder.Select()
        Else
            If Me.Width > 1022 Then
                'The vertical scrollbar is visible and the form is scrolled down
                intNewBannerWidth = Me.Width - 33
                pnl_MainBanner.Width = intNewBannerWidth  'set width of main vertical banner
                pnl_SubHeaderStretch2.Width = intNewBannerWidth - 1002
                pnl_MainBanner.Select() 'set vertical scrollbar to top of screen
                txt_EnterDriveOrFolder.Select()
            Else
                'The vertical scrollbar is visible and the form is scrolled down
                intNewBannerWidth = Me.Width - 17
                pnl_MainBanner.Width = intNewBannerWidth  'set width of main vertical banner
                pnl_SubHeaderStretch2.Width = intNewBannerWidth - 1002
                pnl_MainBanner.Select() 'set vertical scrollbar to top of screen
                txt_EnterDriveOrFolder.Select()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces the three editable file-type lists with the entries of their DEFAULT counterparts.
    ''' Clearing first keeps entries from doubling up. LoadCurrentParameters runs only after all
    ''' three lists are refilled, so it works against the restored contents.
    ''' </summary>
    Private Sub RestoreDefaultConfig()
        lst_BlockedFileTypes.Items.Clear()
        lst_BlockedFileTypes.Items.AddRange(lst_BlockedFileTypesDEFAULT.Items)
        lst_FullyIndexableFileTypes.Items.Clear()
        lst_FullyIndexableFileTypes.Items.AddRange(lst_FullyIndexableFileTypesDEFAULT.Items)
        lst_PartiallyIndexableFileTypes.Items.Clear()
        lst_PartiallyIndexableFileTypes.Items.AddRange(lst_PartiallyIndexableFileTypesDEFAULT.Items)

        'Reload current parameters
        LoadCurrentParameters()
    End Sub

    ''' <summary>
    ''' Pumps pending window messages on each wheel event before returning.
    ''' </summary>
    Private Sub DriveSightMain_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Above a height of 815, autoscroll is switched off only while About, Configure or Reports is
    ''' visible; with the analysis panel showing, AutoScroll keeps whatever value it had. At 815 or
    ''' less it is always switched on. ResizeBanners runs last so that it sees the AutoScroll value
    ''' just set.
    ''' </summary>
    Private Sub DriveSight_Main_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.Height > 815 Then
            If pnl_About.Visible = True Or pnl_Configure.Visible = True Or pnl_Reports.Visible = True Then
                'Disable autoscroll
                Me.AutoScroll = False
            End If
        Else
            'Enable autoscroll
            Me.AutoScroll = True
        End If

        'Resize banners
        ResizeBanners()
    End Sub

    ''' <summary>
    ''' Shows the panel named by selectedScreen and hides the other three. It sets CurrentScreen,
    ''' which the hover handlers compare against, and swaps the navigation images so only the chosen
    ''' one is lit. Non-analysis panels are moved to pnl_Analyze's location and given its width with
    ''' a fixed height of 820. A key that matches no case changes no panel, but ListReports and the
    ''' final focus still run.
    ''' </summary>
    Public Sub ShuffleScreens(ByVal selectedScreen As String)
        ' The form height is read once here. The three non-analysis cases compare this captured
        ' value with 815.
        Dim intFormHeight As Integer = Me.Height
        Dim intCurrentPanelHeight As Integer
        Dim intCurrentPanelWidth As Integer
        Dim intCurrentPanelX As Integer
        Dim intCurrentPanelY As Integer
        intCurrentPanelX = pnl_Analyze.Location.X
        intCurrentPanelY = pnl_Analyze.Location.Y
        intCurrentPanelWidth = pnl_Analyze.Size.Width
        intCurrentPanelHeight = pnl_Analyze.Size.Height
        Select Case selectedScreen
            Case "btn_Home"
                CurrentScreen = "Analysis"
                ' The analysis screen always turns autoscroll on, whatever the form height, before
                ' ResizeBanners reads it.
                Me.AutoScroll = True
                ResizeBanners()
                pnl_Analyze.Visible = True
                btn_Analysis_New.Image = My.Resources.DS_Button_Analysis_Lit
                btn_About_New.Image = My.Resources.DS_Button_About_Plain
                btn_Configure_New.Image = My.Resources.DS_Button_Config_Plain
                btn_Reporting_New.Image = My.Resources.DS_Button_Reporting_Plain
                pnl_About.Visible = False
                pnl_Configure.Visible = False
                pnl_Reports.Visible = False
                Me.Focus()
            Case "btn_Reporting"
                CurrentScreen = "Reporting"
                btn_Analysis_New.Image = My.Resources.DS_Button_Analysis_Plain
                btn_About_New.Image = My.Resources.DS_Button_About_Plain
                btn_Configure_New.Image = My.Resources.DS_Button_Config_Plain
                btn_Reporting_New.Image = My.Resources.DS_Button_Reporting_Lit
                pnl_Reports.Location = New Point(intCurrentPanelX, intCurrentPanelY)
                intCurrentPanelHeight = 820
                ' Same 815 threshold as the Resize handler. It must be decided before
                ' ResizeBanners, which sizes the banners from AutoScroll; the Configure and About
                ' cases below repeat this order.
                If intFormHeight > 815 Then
                    'Disable autoscroll
                    Me.AutoScroll = False
                Else
                    'Enable autoscroll
                    Me.AutoScroll = True
                End If
                ResizeBanners()
                ' The size comes from the Analyze panel's width and the fixed 820 height. For
                ' example, a 1000-wide Analyze panel gives a 1000 by 820 reports panel.
                pnl_Reports.Size = New Point(intCurrentPanelWidth, intCurrentPanelHeight)
                pnl_Analyze.Visible = False
                pnl_About.Visible = False
                pnl_Configure.Visible = False
                pnl_Reports.Visible = True
                Me.Focus()
            Case "btn_Configure"
                CurrentScreen = "Configure"
                btn_Analysis_New.Image = My.Resources.DS_Button_Analysis_Plain
                btn_About_New.Image = My.Resources.DS_Button_About_Plain
                btn_Configure_New.Image = My.Resources.DS_Button_Config_Lit
                btn_Reporting_New.Image = My.Resources.DS_Button_Reporting_Plain
                pnl_Configure.Location = New Point(intCurrentPanelX, intCurrentPanelY)
                intCurrentPanelHeight = 820
                If intFormHeight > 815 Then
                    'Disable autoscroll
                    Me.AutoScroll = False
                Else
                    'Enable autoscroll
                    Me.AutoScroll = True
                End If
                ResizeBanners()
                pnl_Configure.Size = New Point(intCurrentPanelWidth, intCurrentPanelHeight)
                pnl_Analyze.Visible = False
                pnl_About.Visible = False
                pnl_Configure.Visible = True
                pnl_Reports.Visible = False
                Me.Focus()
            Case "btn_About"
                CurrentScreen = "About"
                btn_Analysis_New.Image = My.Resources.DS_Button_Analysis_Plain
                btn_About_New.Image = My.Resources.DS_Button_About_Lit
                btn_Configure_New.Image = My.Resources.DS_Button_Config_Plain
                btn_Reporting_New.Image = My.Resources.DS_Button_Reporting_Plain
                pnl_About.Location = New Point(intCurrentPanelX, intCurrentPanelY)
                intCurrentPanelHeight = 820
                If intFormHeight > 815 Then
                    'Disable autoscroll
                    Me.AutoScroll = False
                Else
                    'Enable autoscroll
                    Me.AutoScroll = True
                End If
                ResizeBanners()
                pnl_About.Size = New Point(intCurrentPanelWidth, intCurrentPanelHeight)
                pnl_Analyze.Visible = False
                pnl_About.Visible = True
                pnl_Configure.Visible = False
                pnl_Reports.Visible = False
                Me.Focus()
        End Select
        ' Runs for every key, so the report listing is refreshed on each screen change, not only
        ' when Reporting is chosen.
        ListReports()
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Builds the Reports folder path beside the executable and opens it in Explorer if it exists.
    ''' InStrRev finds the last backslash and Left keeps everything through it, so C:\Tools\App.exe
    ''' gives C:\Tools\ and then C:\Tools\Reports. Unlike ListReports, this handler does not create
    ''' the folder.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim chrDirThisDir As String = "\"
        Dim pathDriveSightExecutable As String = System.Windows.Forms.Application.ExecutablePath
        Dim intLengthOfDriveLetterAndDirectories As Integer = InStrRev(pathDriveSightExecutable, chrDirThisDir)
        pathDriveSightExecutable = Microsoft.VisualBasic.Left(pathDriveSightExecutable, intLengthOfDriveLetterAndDirectories)
        pathDriveSightExecutable = pathDriveSightExecutable & "Reports"
        If IO.Directory.Exists(pathDriveSightExecutable) = False Then
            MsgBox("Report directory does not exist." & vbNewLine & vbNewLine & "Report directory will be automatically whenever a new report is generated.", MsgBoxStyle.Information, "DriveSight for SharePoint")
            Exit Sub
        Else
            Process.Start("explorer.exe", pathDriveSightExecutable)
        End If
    End Sub

    ''' <summary>
    ''' Routes to the reporting screen with the same ShuffleScreens key as btn_Reporting_New_Click.
    ''' </summary>
    Private Sub btn_Reporting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShuffleScreens("btn_Reporting")
    End Sub

    ''' <summary>
    ''' Routes to the About screen with the same key as btn_About_New_Click.
    ''' </summary>
    Private Sub btn_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShuffleScreens("btn_About")
    End Sub

    ''' <summary>
    ''' Lets the user pick a root folder and classifies it as a drive or a folder. Whatever the
    ''' dialog returns, its SelectedPath is read. An empty path ends the handler with a prompt, and
    ''' SelectedRootDir stays empty because it was cleared before the dialog.
    ''' </summary>
    Private Sub btn_SelectFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SelectFolder.Click
        Dim intFirstSlashPosition As Long
        Dim chrDirThisDir As String = "\"
        SelectedRootDir = ""

        FolderBrowser.ShowDialog()

        SelectedRootDir = FolderBrowser.SelectedPath
        intFirstSlashPosition = InStr(SelectedRootDir, chrDirThisDir)
        Dim intLengthOfSelectedPath As Long = Len(SelectedRootDir)
        ' A non-empty selection enables the analyze button and clears IsUsingMappedDrive.
        If intLengthOfSelectedPath > 0 Then
            Btn_Analyze.Enabled = True
            IsUsingMappedDrive = False
        Else
            MsgBox("Please select a drive or folder to analyze.", MsgBoxStyle.Information, "DriveSight for SharePoint")
            Exit Sub
        End If

        ' A path whose first backslash is also its last character is a drive root. D:\ has its
        ' backslash at position 3 of 3, so it is a Drive; D:\Data has it at 3 of 7, so it is a
        ' Folder. A UNC path starting with two backslashes also classifies as a Folder.
        If Not intFirstSlashPosition = intLengthOfSelectedPath Then
            'Must be a folder
            strIsDriveOrFolder = "Folder"
        Else
            'Must be a drive
            strIsDriveOrFolder = "Drive"
        End If

        'Put the selected directory in the textbox
        txt_EnterDriveOrFolder.Text = SelectedRootDir
        Btn_Analyze.Focus()
    End Sub

    ''' <summary>
    ''' Hands a web address to the shell, which opens it with the default handler, then takes focus
    ''' back for the form.
    ''' </summary>
    Private Sub pic_MainHeaderLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_MainHeaderLeft.Click
        Process.Start("http://www.contoso.example/")
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Same action as the left header image, for the stretched right part of the header.
    ''' </summary>
    Private Sub pic_MainHeaderRightStretch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_MainHeaderRightStretch.Click
        Process.Start("http://www.contoso.example/")
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Fills the About screen: the version label comes from the application's ProductVersion, and
    ''' the two descriptive texts are fixed.
    ''' </summary>
    Private Sub FillAboutText()
        lbl_Version.Text = "DriveSight v " & System.Windows.Forms.Application.ProductVersion
        txt_AboutTELDEVIA.Text = "Contoso Consulting, Inc. (CCI) is a corporation with offices in the Washington, D.C. and Seattle, WA metro areas providing custom innovative SharePoint solutions to corporations, military commands and government agencies across the United States." & vbNewLine & vbNewLine _
            & "Founded by senior engineers from Microsoft and Raytheon, our consultants have designed and deployed some of the largest, most complex SharePoint systems currently in operation anywhere in the world." & vbNewLine & vbNewLine _
            & "We take great pride in our ability to rapidly create tailored collaboration solutions that significantly set the standard in terms of functionality, reliability, availability and manageability. Our services and products include:"
        txt_AboutDriveSight.Text = "DriveSight is a freeware tool designed by Contoso Consulting to assist the SharePoint community in analyzing file shares which may be uploaded into, or indexed by, SharePoint." & vbNewLine & vbNewLine _
            & "We recognize that not all enterprise file shares are created equal - some primarily contain gigabytes of archived office documents, while others may act as a repository for all sorts of files - drawings, images, executables, videos, etc." & vbNewLine & vbNewLine _
            & "In order to configure SharePoint to house or index this content, it's important to understand the data.  How much can actually be indexed?  How much can actually be uploaded?  These are the types of questions that DriveSight can help you answer.  We hope you find it as useful as we do!"
    End Sub

    ''' <summary>
    ''' Makes sure a Reports folder exists beside the executable and shows its contents by
    ''' navigating WebBrowser1 to that folder path. It is called from ShuffleScreens and after a
    ''' report form opens.
    ''' </summary>
    Public Sub ListReports()
        ' A program folder where Reports can't be made leaves the listing empty.
        On Error Resume Next
        Dim ReportsDir As String
        Dim chrDirThisDir As String = "\"
        Dim FullDriveSightExePath As String = System.Windows.Forms.Application.ExecutablePath
        Dim DriveLetterAndDirectories As String
        Dim lenDriveLetterAndDirectories As Long

        ' Same last-backslash trim as Button1_Click_2. The trailing separator is kept so "Reports"
        ' can be appended directly.
        lenDriveLetterAndDirectories = InStrRev(FullDriveSightExePath, chrDirThisDir)
        DriveLetterAndDirectories = Microsoft.VisualBasic.Left(FullDriveSightExePath, lenDriveLetterAndDirectories)

        ReportsDir = DriveLetterAndDirectories & "Reports"
        If Not IO.Directory.Exists(ReportsDir) Then
            'Create the directory
            IO.Directory.CreateDirectory(ReportsDir)
        End If

        WebBrowser1.Navigate(ReportsDir)
        WebBrowser1.Refresh()

    End Sub

#End Region

#Region "Main Form NEW Declarations, Procedures, Subs, etc."

    ''' <summary>
    ''' The analysis button uses the key btn_Home; ShuffleScreens has no case named after the
    ''' analysis button.
    ''' </summary>
    Private Sub btn_Analysis_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Analysis_New.Click
        ShuffleScreens("btn_Home")
    End Sub

    Private Sub btn_Reporting_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Reporting_New.Click
        ShuffleScreens("btn_Reporting")
    End Sub

    Private Sub btn_Configure_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Configure_New.Click
        ShuffleScreens("btn_Configure")
    End Sub

    Private Sub btn_About_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_About_New.Click
        ShuffleScreens("btn_About")
    End Sub

    ''' <summary>
    ''' The plain image is restored on leave only if this is not the active screen, so the lit image
    ''' set by ShuffleScreens survives. The compared text must match the CurrentScreen value
    ''' exactly.
    ''' </summary>
    Private Sub btn_Analysis_New_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Analysis_New.MouseLeave
        If CurrentScreen <> "Analysis" Then
            btn_Analysis_New.Image = My.Resources.DS_Button_Analysis_Plain
        End If
    End Sub

    ''' <summary>
    ''' Hover image shown while the pointer moves over an inactive button. Together with MouseLeave
    ''' this gives a plain, hover and lit cycle.
    ''' </summary>
    Private Sub btn_Analysis_New_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn_Analysis_New.MouseMove
        If CurrentScreen <> "Analysis" Then
            btn_Analysis_New.Image = My.Resources.DS_Button_Analysis_Hover
        End If
    End Sub

    ''' <summary>
    ''' Same leave and hover pattern as the analysis button, keyed on "Reporting".
    ''' </summary>
    Private Sub btn_Reporting_New_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Reporting_New.MouseLeave
        If CurrentScreen <> "Reporting" Then
            btn_Reporting_New.Image = My.Resources.DS_Button_Reporting_Plain
        End If
    End Sub

    Private Sub btn_Reporting_New_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn_Reporting_New.MouseMove
        If CurrentScreen <> "Reporting" Then
            btn_Reporting_New.Image = My.Resources.DS_Button_Reporting_Hover
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, keyed on "Configure"; the value set by ShuffleScreens must match this
    ''' spelling.
    ''' </summary>
    Private Sub btn_Configure_New_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Configure_New.MouseLeave
        If CurrentScreen <> "Configure" Then
            btn_Configure_New.Image = My.Resources.DS_Button_Config_Plain
        End If
    End Sub

    Private Sub btn_Configure_New_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn_Configure_New.MouseMove
        If CurrentScreen <> "Configure" Then
            btn_Configure_New.Image = My.Resources.DS_Button_Config_Hover
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, keyed on "About".
    ''' </summary>
    Private Sub btn_About_New_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_About_New.MouseLeave
        If CurrentScreen <> "About" Then
            btn_About_New.Image = My.Resources.DS_Button_About_Plain
        End If
    End Sub

    Private Sub btn_About_New_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn_About_New.MouseMove
        If CurrentScreen <> "About" Then
            btn_About_New.Image = My.Resources.DS_Button_About_Hover
        End If
    End Sub

#End Region

#Region "Report Screen Declarations, Procedures, Subs, etc."

    ''' <summary>
    ''' Disables both report buttons and shows a wait cursor while the report form is created. Show
    ''' returns without waiting for the form to close, so the buttons are re-enabled and the listing
    ''' refreshed right after it opens, not after the report is done.
    ''' </summary>
    Private Sub btn_Report2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Report2.Click
        btn_Report.Enabled = False
        btn_Report2.Enabled = False
        Cursor = Cursors.WaitCursor

        Dim ThisReport As New ReportFormMain
        ThisReport.Show()

        Cursor = Cursors.Default
        ListReports()
        btn_Report.Enabled = True
        btn_Report2.Enabled = True
        Me.Focus()
    End Sub

#End Region

#Region "Configure Screen Declarations, Procedures, Subs, etc."

    ''' <summary>
    ''' Restores the default lists, then asks IsDefaultConfig whether the configuration differs from
    ''' the default. The notice text, its marker label and the restore button's visibility are set
    ''' to match. The same indicator block follows each list edit below.
    ''' </summary>
    Private Sub btn_RestoreDefaultConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_RestoreDefaultConfig.Click
        Me.Focus()
        RestoreDefaultConfig()
        If IsDefaultConfig() = False Then
            lbl_NonDefaultConfig.Visible = True
            lbl_DefaultConfigNotice.Text = "* Custom configuration selected"
            btn_RestoreDefaultConfig.Visible = True
            Me.Focus()
        Else
            lbl_NonDefaultConfig.Visible = False
            lbl_DefaultConfigNotice.Text = "Default configuration selected"
            btn_RestoreDefaultConfig.Visible = False
            Me.Focus()
        End If
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Removes the selected fully indexable extension. Edits are refused while IsCurrentlyScanning
    ''' is set, and a SelectedIndex of -1 means nothing is selected. After the removal the
    ''' default-or-custom indicators are recomputed through IsDefaultConfig.
    ''' </summary>
    Private Sub Btn_RemoveFullyIndexableFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_RemoveFullyIndexableFile.Click
        Me.Focus()

        If IsCurrentlyScanning = True Then
            MsgBox("Configuration cannot be changed while analysis is in progress.", MsgBoxStyle.Information, "DriveSight for SharePoint")
            Exit Sub
        End If

        Dim selIndex As Integer

        selIndex = lst_FullyIndexableFileTypes.SelectedIndex
        If selIndex = -1 Then
            MsgBox("Please select a file extension to remove.", MsgBoxStyle.Information, "DriveSight for SharePoint")
            Exit Sub
        End If
        ' RemoveAt shifts later entries up by one. With entries .a, .b, .c and index 1 selected,
        ' the list becomes .a, .c.
        lst_FullyIndexableFileTypes.Items.RemoveAt(selIndex)

        If IsDefaultConfig() = False Then
            lbl_NonDefaultConfig.Visible = True
            lbl_DefaultConfigNotice.Text = "* Custom configuration selected"
            btn_RestoreDefaultConfig.Visible = True
        Else
            lbl_NonDefaultConfig.Visible = False
            lbl_DefaultConfigNotice.Text = "Default configuration selected"
            btn_RestoreDefaultConfig.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the fully indexable removal, applied to the partially indexable list.
    ''' </summary>
    Private Sub btn_RemovePartiallyIndexableFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_RemovePartiallyIndexableFile.Click
        Me.Focus()

        If IsCurrentlyScanning = True Then
            MsgBox("Configuration cannot be changed while analysis is in progress.", MsgBoxStyle.Information, "DriveSight for SharePoint")
            Exit Sub
        End If

        Dim selIndex As Integer

        selIndex = lst_PartiallyIndexableFileTypes.SelectedIndex
        If selIndex = -1 Then
            MsgBox("Please select a file extension to remove.", MsgBoxStyle.Information, "DriveSight for SharePoint")
            Exit Sub
        End If
        lst_PartiallyIndexableFileTypes.Items.RemoveAt(selIndex)

        If IsDefaultConfig() = False Then
            lbl_NonDefaultConfig.Visible = True
            lbl_DefaultConfigNotice.Text = "* Custom configuration selected"
            btn_RestoreDefaultConfig.Visible = True
        Else
            lbl_NonDefaultConfig.Visible = False
            lbl_DefaultConfigNotice.Text = "Default configuration selected"
            btn_RestoreDefaultConfig.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The scan guard runs first so that nothing is added mid-analysis. AddEntryToList then
    ''' receives an action key and the raw, untrimmed textbox text.
    ''' </summary>
    Private Sub btn_AddFullyIndexableFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AddFullyIndexableFile.Click
        Me.Focus()

        If IsCurrentlyScanning = True Then
            MsgBox("Configuration cannot be changed while analysis is in progress.", MsgBoxStyle.Information, "DriveSight for SharePoint")
            Exit Sub
        End If

        AddEntryToList("AddFullyIndexableFile", txt_AddFullyIndexableFile.Text)
    End Sub

    ''' <summary>
    ''' Same guard and forwarding as the fully indexable add, with the partially indexable action
    ''' key.
    ''' </summary>
    Private Sub btn_AddPartiallyIndexableFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AddPartiallyIndexableFile.Click
        Me.Focus()

        If IsCurrentlyScanning = True Then
            MsgBox("Configuration cannot be changed while analysis is in progress.", MsgBoxStyle.Information, "DriveSight for SharePoint")
            Exit Sub
        End If

        AddEntryToList("AddPartiallyIndexableFile", txt_AddPartiallyIndexableFile.Text)
    End Sub

    ''' <summary>
    ''' Enter reuses the add button's handler, then clears the textbox whether the entry was added
    ''' or refused because a scan was running.
    ''' </summary>
    Private Sub txt_AddFullyIndexableFile_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_AddFullyIndexableFile.KeyDown
        If e.KeyCode = Keys.Enter Then
            btn_AddFullyIndexableFile_Click(sender, e)
            txt_AddFullyIndexableFile.Text = ""
        Else
        End If
    End Sub

    ''' <summary>
    ''' Same Enter handling for the partially indexable textbox. The text is cleared after the click
    ''' handler returns.
    ''' </summary>
    Private Sub txt_AddPartiallyIndexableFile_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_AddPartiallyIndexableFile.KeyDown
        If e.KeyCode = Keys.Enter Then
            btn_AddPartiallyIndexableFile_Click(sender, e)
            txt_AddPartiallyIndexableFile.Text = ""
        Else
        End If
    End Sub

#End Region

#Region "About Screen Declarations, Procedures, Subs, etc."

    ''' <summary>
    ''' Opens a web page through the shell, then returns focus to the form.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Process.Start("http://www.contoso.example")
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Starts a new mail message through the shell's mailto handler.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Process.Start("mailto:drivesight@contoso.example")
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Same mailto action with a different recipient.
    ''' </summary>
    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click
        Process.Start("mailto:consulting@contoso.example")
        Me.Focus()
    End Sub

#End Region

#Region "Touchup"

    Private Sub lst_BlockedFileTypes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_BlockedFileTypes.SelectedIndexChanged
        Me.Focus() 'Removes highlighting on listboxes when clicked
    End Sub
    Private Sub lst_FullyIndexableFileTypes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_FullyIndexableFileTypes.SelectedIndexChanged
        Me.Focus() 'Removes highlighting on listboxes when clicked
    End Sub
    Private Sub lst_PartiallyIndexableFileTypes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_PartiallyIndexableFileTypes.SelectedIndexChanged
        Me.Focus() 'Removes highlighting on listboxes when clicked
    End Sub
    ''' <summary>
    ''' Clicking these images only pulls focus back to the form.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Me.Focus()
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Me.Focus()
    End Sub

#End Region

#Region "MapDrive and UNMapDrive from MSDN"

    ''' <summary>
    ''' Maps uncPath to driveLetter through WNetAddConnection2, the native Windows network
    ''' connection call, passing empty password and user name strings. It returns True only when the
    ''' call returns zero. Being Shared, it needs no form instance.
    ''' </summary>
    Public Shared Function MapDrive(ByVal driveLetter As String, ByVal uncPath As String) As Boolean
        Dim returnValue As Integer
        Dim mapInfo As Netresource = New Netresource()
        ' DoEvents before and after the structure is filled lets pending window messages run
        ' before the synchronous native call.
        System.Windows.Forms.Application.DoEvents()

        mapInfo.lpRemoteName = uncPath
        mapInfo.lpLocalName = driveLetter

        Dim password As String = ""
        Dim userName As String = ""
        ' Only the type and the local and remote names are set; the other fields keep their
        ' default zero or Nothing.
        mapInfo.dwType = 1
        System.Windows.Forms.Application.DoEvents()
        returnValue = WNetAddConnection2(mapInfo, password, userName, 8)

        If returnValue = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Cancels the connection for driveLetter. A zero from the native call maps to True, and
    ''' anything else to False.
    ''' </summary>
    Public Shared Function UNMapDrive(ByVal driveLetter As String) As Boolean
        Dim returnValue As Integer = WNetCancelConnection2(driveLetter, 0, 1)
        If returnValue = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Managed mirror of the Windows NETRESOURCE structure read by the connection call. VB lays
    ''' structure fields out in declaration order by default, so this order is what gets marshalled,
    ''' and reordering the fields would change what the native side receives.
    ''' </summary>
    Public Structure Netresource
        Public dwScope As Integer
        Public dwType As Integer
        Public dwDisplayType As Integer
        Public dwUsage As Integer
        Public lpLocalName As String
        Public lpRemoteName As String
        Public lpComment As String
        Public lpProvider As String
    End Structure

#End Region

End Class
