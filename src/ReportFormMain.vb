' Turns totals held in shared fields into a report document. A hidden form draws four ZedGraph
' charts, captures each one as a JPEG and writes it as hex into a template string. It then fills
' the template's placeholders with figures, saves the result in a Reports folder next to the
' executable and opens it. Everything runs from the Load handler in a fixed order: build the
' charts, load the template into the shared ReportString, splice in the chart pictures, fill the
' [$NAME$] tokens, write the file, clear the string and close the form. Every routine except
' EscapeRtf uses On Error Resume Next, so a failing statement is skipped instead of stopping the
' report.
Option Strict Off
Option Explicit On

Imports System.Drawing
Imports System.Drawing.Bitmap
Imports System.Drawing.Imaging
Imports System.Drawing.Graphics
Imports System.Windows.Forms
Imports ZedGraph
Imports System.Environment

''' <summary>
''' The form hides itself on load. Its four ZedGraph controls (chart_Indexable, chart_Blocked,
''' chart_Age and chart_ByFileType) serve as drawing surfaces whose rendered images are copied into
''' the report.
''' </summary>
Public Class ReportFormMain

#Region " Events "

    ''' <summary>
    ''' Runs the whole job: hide the form, build the charts, generate the report, close. The chart
    ''' builders must run before GenerateReport, because ReplaceImages captures whatever each
    ''' control draws at that moment. A chart built afterwards would be missing from the report.
    ''' </summary>
    Private Sub ReportFormMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With On Error Resume Next, any statement that raises an error is skipped and the next
        ' one runs, so one failing step does not stop the steps after it.
        On Error Resume Next

        ' Both Hide and Visible = False are set so the form does not appear while it renders and
        ' writes the report.
        Me.Hide()
        Me.Visible = False

        ' Each builder configures only the control passed to it and reads the shared totals
        ' without changing them, so the four calls do not depend on one another.
        CreateGraphIndexableFiles(Me.chart_Indexable)
        CreateGraphBlockedFiles(Me.chart_Blocked)
        CreateGraphFileAge(Me.chart_Age)
        CreateGraphByFileType(Me.chart_ByFileType)

        ' Processes pending window messages between building the charts and capturing them for the
        ' report.
        Application.DoEvents()

        GenerateReport()

        Application.DoEvents()

        ' The form exists for this one pass, so it closes itself once the report has been written
        ' and opened.
        Me.Close()

    End Sub

#End Region

#Region " Methods - Make Graphs "

    ''' <summary>
    ''' Builds a two-slice pie of indexable bytes against not-indexable bytes, each slice a fraction
    ''' of sizTotalFiles. Each slice's legend text carries the SetBytes form of its byte total in
    ''' parentheses.
    ''' </summary>
    Private Shared Sub CreateGraphIndexableFiles(ByVal zgc As ZedGraphControl)

        On Error Resume Next

        ' All settings go onto the control's own GraphPane. AddPieSlice appends to the pane's
        ' curve list, so calling this twice on one control would add a second pair of slices.
        Dim myPane As GraphPane = zgc.GraphPane

        ' Set the Titles and Axis Labels
        myPane.Title.Text = "Files Indexable by SharePoint"
        myPane.Title.FontSpec.IsItalic = False
        myPane.Title.FontSpec.Size = 30.0F
        myPane.Title.FontSpec.Family = "Arial"

        myPane.Border.IsVisible = False
        ' Both fill colours are white, so the pane background is plain white and the 45 degree
        ' angle has no visible effect.
        myPane.Fill = New Fill(Color.White, Color.White, 45.0F)
        myPane.Chart.Fill.Type = FillType.None
        myPane.Legend.Border.IsVisible = False
        myPane.Legend.IsVisible = True
        ' The legend under the pie is where each slice's byte total appears, because the slice
        ' labels themselves are set to show only percentages.
        myPane.Legend.Position = LegendPos.BottomCenter
        myPane.Legend.FontSpec.IsAntiAlias = True
        myPane.Legend.FontSpec.Family = "Arial"
        myPane.Legend.FontSpec.Size = 20.0F

        ' Calculate the Indexable percentage
        Dim IndexablePercent As Double = (sizFullyIndexableFiles + sizPartiallyIndexableFiles) / sizTotalFiles
        ' Fully and partially indexable sizes are added together, so this one slice covers both
        ' categories.
        Dim LabelIndexable As String = "Indexable ("
        LabelIndexable = LabelIndexable & SetBytes(sizFullyIndexableFiles + sizPartiallyIndexableFiles) & ")"

        ' Calculate the Not Indexable percentage
        Dim NotIndexablePercent As Double = (sizNotBlockedNotIndexableFiles + sizBlockedFiles) / sizTotalFiles
        ' Allowed-but-not-indexable sizes and blocked sizes are added together, so the two slices
        ' between them cover all four size categories.
        Dim LabelNotIndexable As String = "Not Indexable ("
        LabelNotIndexable = LabelNotIndexable & SetBytes(sizNotBlockedNotIndexableFiles + sizBlockedFiles) & ")"

        ' Add a pie slice for each category
        Dim segIndexable As PieItem

        ' A slice at or below 0.0009 of the total is not added at all, so it leaves no slice and
        ' no legend entry. For example, sizFullyIndexableFiles 600, sizPartiallyIndexableFiles 200
        ' and sizTotalFiles 1000 give 0.8, which is drawn; a value of 0.0005 would be skipped.
        If IndexablePercent > 0.0009 Then
            ' AddPieSlice takes the value, a DarkBlue to LightBlue gradient at 45 degrees, a
            ' displacement of 0.1 that pulls the slice out from the centre, and the legend label.
            segIndexable = myPane.AddPieSlice(IndexablePercent, Color.DarkBlue, Color.LightBlue, 45.0F, 0.1, LabelIndexable)
            ' PieLabelType.Percent labels each slice with its share of the sum of all slice
            ' values. When the other slice has been skipped, this one therefore reads 100%.
            segIndexable.LabelType = PieLabelType.Percent
            ' The label may be drawn outside the chart rectangle instead of being cut off at its
            ' edge.
            segIndexable.LabelDetail.IsClippedToChartRect = False
            segIndexable.LabelDetail.FontSpec.Size = 24.0F
            segIndexable.LabelDetail.FontSpec.Border.IsVisible = False
            segIndexable.LabelDetail.FontSpec.IsAntiAlias = True
        End If

        Dim segNotIndexable As PieItem

        If NotIndexablePercent > 0.0009 Then
            ' Same settings as the indexable slice, but with a Silver to WhiteSmoke gradient so
            ' the two categories differ in colour.
            segNotIndexable = myPane.AddPieSlice(NotIndexablePercent, Color.Silver, Color.WhiteSmoke, 45.0F, 0.1, LabelNotIndexable)
            segNotIndexable.LabelType = PieLabelType.Percent
            segNotIndexable.LabelDetail.IsClippedToChartRect = False
            segNotIndexable.LabelDetail.FontSpec.Size = 24.0F
            segNotIndexable.LabelDetail.FontSpec.Border.IsVisible = False
            segNotIndexable.LabelDetail.FontSpec.IsAntiAlias = True
        End If

        Dim myPieCurveList As CurveList = myPane.CurveList
        Dim runningTotal As Double = 0
        Dim i As Integer

        ' Walks the slices in the pane, recalculating the axes before each one and adding its
        ' value to runningTotal. The cast to PieItem holds because this method adds nothing but
        ' pie slices to the pane.
        For i = 0 To myPieCurveList.Count - 1
            ' Update the screen
            zgc.AxisChange()

            ' Get the next slice
            Dim pie As PieItem = CType(myPieCurveList.Item(i), PieItem)
            ' Add the next slice to the total
            runningTotal += pie.Value
        Next

        ' A final AxisChange makes ZedGraph recompute the layout with every slice in place, so the
        ' control draws them correctly when it is captured.
        zgc.AxisChange()

    End Sub

    ''' <summary>
    ''' Builds a horizontal bar chart of file counts in five groups, each group the sum of several
    ''' cnt counters. For example, Office Docs is cntRunningTotalDocs plus cntRunningTotalExcel,
    ''' cntRunningTotalPPTs and cntRunningTotalPDFs.
    ''' </summary>
    Private Shared Sub CreateGraphByFileType(ByVal zgc As ZedGraphControl)

        On Error Resume Next

        Dim myPane As GraphPane = zgc.GraphPane

        ' Set the Titles and Axis Labels
        myPane.Title.Text = "       Common File Types"
        myPane.Title.FontSpec.IsItalic = False
        myPane.Title.FontSpec.Size = 30.0F
        myPane.Title.FontSpec.Family = "Arial"

        myPane.Border.IsVisible = False

        ' Ten-power scaling, the exponent and the magnitude are all switched off, so the axis
        ' labels show plain counts such as 1500 instead of a scaled value with a multiplier.
        myPane.XAxis.Scale.IsUseTenPower = False
        myPane.XAxis.Scale.Exponent = 0
        myPane.XAxis.Title.Text = "Number of Files"
        myPane.YAxis.Title.Text = ""

        myPane.XAxis.Scale.IsPreventLabelOverlap = True
        myPane.XAxis.Scale.FormatAuto = True
        ' BarBase.Y makes the bars grow sideways from the Y axis. Each point's count is its X
        ' value, and its group is given by its position on Y.
        myPane.BarSettings.Base = BarBase.Y
        myPane.XAxis.Scale.Mag = 0

        ' The chart area gets a vertical Silver to WhiteSmoke gradient at 90 degrees behind the
        ' bars.
        myPane.Chart.Fill = New Fill(Color.Silver, Color.WhiteSmoke, 90.0F)
        myPane.Legend.Fill = New Fill(Color.White, Color.White, 0.0F)

        myPane.Fill = New Fill(Color.White)
        myPane.Border.IsVisible = False

        myPane.YAxis.MajorTic.IsBetweenLabels = True
        ' On a text Y axis, points are placed by their order, so the nth point added below is
        ' drawn against the nth label. The five labels and the five points must stay in the same
        ' order.
        myPane.YAxis.Type = AxisType.Text
        ' Labels run from the bottom of the axis upward, so Other sits at the bottom and Office
        ' Docs at the top.
        Dim stringlist As [String]() = _
            (New [String]() {"Other", _
            "System", "Multimedia", "Archives", _
            "Office Docs"})
        myPane.YAxis.Scale.TextLabels = stringlist

        ' Total the file counts per group
        Dim AllDocs As Long = cntRunningTotalDocs + cntRunningTotalExcel + cntRunningTotalPPTs + cntRunningTotalPDFs
        ' Archives add CABs, ISOs and VHDs to plain archives; Multimedia is audio, video and
        ' images; System is EXEs plus system files; Other is texts, XML, drawings and MDB.
        Dim AllZIP As Long = cntRunningTotalArchives + cntRunningTotalCABs + cntRunningTotalISOs + cntRunningTotalVHDs
        Dim AllMulti As Long = cntRunningTotalAudios + cntRunningTotalVideos + cntRunningTotalImages
        Dim AllExeSys As Long = cntRunningTotalEXEs + cntRunningTotalSysFiles
        Dim AllOther As Long = cntRunningTotalTexts + cntRunningTotalXML + cntRunningTotalDrawings + cntRunningTotalMDB

        ' The largest group becomes the X axis maximum, so the longest bar reaches the right edge.
        ' For example, Docs 120, ZIP 40, Multi 300, ExeSys 10 and Other 5 give cntMax 300.
        Dim cntMax As Long = AllDocs
        If AllZIP > cntMax Then cntMax = AllZIP
        If AllMulti > cntMax Then cntMax = AllMulti
        If AllExeSys > cntMax Then cntMax = AllExeSys
        If AllOther > cntMax Then cntMax = AllOther

        ' Setting Max explicitly turns off ZedGraph's automatic maximum, so the AxisChange at the
        ' end keeps this value.
        myPane.XAxis.Scale.Max = cntMax

        Dim list As New PointPairList()

        ' Points are added Other first and Office Docs last, matching the label array. A zero
        ' count is plotted as 0.1 instead of 0.
        Dim x As Double = AllOther
        If x = 0 Then x = 0.1
        list.Add(x, 0)

        x = AllExeSys
        If x = 0 Then x = 0.1
        list.Add(x, 0)

        x = AllMulti
        If x = 0 Then x = 0.1
        list.Add(x, 0)

        x = AllZIP
        If x = 0 Then x = 0.1
        list.Add(x, 0)

        x = AllDocs
        If x = 0 Then x = 0.1
        list.Add(x, 0)

        ' Generate a dark blue bar without a legend entry
        myPane.AddBar("", list, Color.DarkBlue)

        ' Calculate the Axis Scale Ranges
        zgc.AxisChange()

    End Sub

    ''' <summary>
    ''' Same layout as the indexable pie, but splits bytes into not blocked (fully indexable,
    ''' partially indexable and allowed-but-not-indexable sizes together) versus blocked, each as a
    ''' fraction of sizTotalFiles.
    ''' </summary>
    Private Shared Sub CreateGraphBlockedFiles(ByVal zgc As ZedGraphControl)

        On Error Resume Next

        Dim myPane As GraphPane = zgc.GraphPane

        ' Set the Titles and Axis Labels
        myPane.Title.Text = "Files Blocked by SharePoint"
        myPane.Title.FontSpec.IsItalic = False
        myPane.Title.FontSpec.Size = 30.0F
        myPane.Title.FontSpec.Family = "Arial"

        myPane.Border.IsVisible = False
        myPane.Fill = New Fill(Color.White, Color.White, 45.0F)
        myPane.Chart.Fill.Type = FillType.None
        myPane.Legend.Border.IsVisible = False
        myPane.Legend.IsVisible = True
        myPane.Legend.Position = LegendPos.BottomCenter
        myPane.Legend.FontSpec.IsAntiAlias = True
        myPane.Legend.FontSpec.Family = "Arial"
        myPane.Legend.FontSpec.Size = 20.0F

        ' Calculate the Not Blocked percentage
        Dim NotBlockedPercent As Double = (sizFullyIndexableFiles + sizPartiallyIndexableFiles + sizNotBlockedNotIndexableFiles) / sizTotalFiles
        ' For example, sizes of 500, 200 and 100 with a total of 1000 give 0.8 not blocked; with
        ' sizBlockedFiles at 200, the blocked slice is 0.2.
        Dim LabelNotBlocked As String = "Not Blocked ("
        LabelNotBlocked = LabelNotBlocked & SetBytes(sizFullyIndexableFiles + sizPartiallyIndexableFiles + sizNotBlockedNotIndexableFiles) & ")"

        ' Calculate the Blocked percentage
        Dim BlockedPercent As Double = sizBlockedFiles / sizTotalFiles
        Dim LabelBlocked As String = "Blocked ("
        LabelBlocked = LabelBlocked & SetBytes(sizBlockedFiles) & ")"

        ' Add a pie slice for each category
        Dim segNotBlocked As PieItem

        ' The same 0.0009 threshold applies. A category of 0.09% or less gets no slice and no
        ' legend entry, and the remaining slice is then labelled 100%.
        If NotBlockedPercent > 0.0009 Then
            segNotBlocked = myPane.AddPieSlice(NotBlockedPercent, Color.DarkBlue, Color.LightBlue, 45.0F, 0.1, LabelNotBlocked)
            segNotBlocked.LabelType = PieLabelType.Percent
            segNotBlocked.LabelDetail.IsClippedToChartRect = False
            segNotBlocked.LabelDetail.FontSpec.Size = 24.0F
            segNotBlocked.LabelDetail.FontSpec.Border.IsVisible = False
            segNotBlocked.LabelDetail.FontSpec.IsAntiAlias = True
        End If

        Dim segBlocked As PieItem

        If BlockedPercent > 0.0009 Then
            segBlocked = myPane.AddPieSlice(BlockedPercent, Color.Silver, Color.WhiteSmoke, 45.0F, 0.1, LabelBlocked)
            segBlocked.LabelType = PieLabelType.Percent
            segBlocked.LabelDetail.IsClippedToChartRect = False
            segBlocked.LabelDetail.FontSpec.Size = 24.0F
            segBlocked.LabelDetail.FontSpec.Border.IsVisible = False
            segBlocked.LabelDetail.FontSpec.IsAntiAlias = True
        End If

        Dim myPieCurveList As CurveList = myPane.CurveList
        Dim runningTotal As Double = 0
        Dim i As Integer

        ' Same slice walk as in the indexable chart. The final AxisChange below settles the layout
        ' before the chart is captured.
        For i = 0 To myPieCurveList.Count - 1
            ' Update the screen
            zgc.AxisChange()

            ' Get the next slice
            Dim pie As PieItem = CType(myPieCurveList.Item(i), PieItem)
            ' Add the next slice to the total
            runningTotal += pie.Value
        Next

        zgc.AxisChange()

    End Sub

    ''' <summary>
    ''' Horizontal bar chart of file counts in four age bands, built the same way as the file type
    ''' chart: labels on a text Y axis, counts on X, and the largest band as the X maximum.
    ''' </summary>
    Private Shared Sub CreateGraphFileAge(ByVal zgc As ZedGraphControl)

        On Error Resume Next

        Dim myPane As GraphPane = zgc.GraphPane

        ' Set the Titles and Axis Labels
        myPane.Title.Text = "       Date Last Modified"
        myPane.Title.FontSpec.IsItalic = False
        myPane.Title.FontSpec.Size = 30.0F
        myPane.Title.FontSpec.Family = "Arial"

        myPane.Border.IsVisible = False

        myPane.XAxis.Scale.IsUseTenPower = False
        myPane.XAxis.Scale.Exponent = 0
        myPane.XAxis.Title.Text = "Number of Files"
        myPane.YAxis.Title.Text = ""

        myPane.XAxis.Scale.IsPreventLabelOverlap = True
        myPane.XAxis.Scale.FormatAuto = True
        myPane.BarSettings.Base = BarBase.Y
        myPane.XAxis.Scale.Mag = 0

        myPane.Chart.Fill = New Fill(Color.Silver, Color.WhiteSmoke, 90.0F)
        myPane.Legend.Fill = New Fill(Color.White, Color.White, 90.0F)

        myPane.Fill = New Fill(Color.White)
        myPane.Border.IsVisible = False

        myPane.YAxis.MajorTic.IsBetweenLabels = True
        myPane.YAxis.Type = AxisType.Text
        ' Bands are listed oldest first, so < 90 Days is the last label and the top bar. The
        ' points added below follow the same order.
        Dim stringlist As [String]() = _
            (New [String]() {"> 3 Years", _
            "1-3 Years", "3-12 Months", "< 90 Days"})
        myPane.YAxis.Scale.TextLabels = stringlist

        ' Find the largest age group
        Dim cntMax As Long = cntAgeLessThan90Days
        ' For example, bands of 50, 80, 20 and 400 files give cntMax 400.
        If cntAge3to12Months > cntMax Then cntMax = cntAge3to12Months
        If cntAge1to3Years > cntMax Then cntMax = cntAge1to3Years
        If cntAgeMoreThan3Years > cntMax Then cntMax = cntAgeMoreThan3Years

        ' Unlike the file type chart, this one also fixes Min at 0, so bars start from zero
        ' instead of from an automatically chosen minimum.
        myPane.XAxis.Scale.Min = 0
        myPane.XAxis.Scale.Max = cntMax

        Dim list As New PointPairList()

        ' Oldest band first and newest last, matching the label array; a zero count becomes 0.1,
        ' as in the file type chart.
        Dim x As Double = cntAgeMoreThan3Years
        If x = 0 Then x = 0.1
        list.Add(x, 0)

        x = cntAge1to3Years
        If x = 0 Then x = 0.1
        list.Add(x, 0)

        x = cntAge3to12Months
        If x = 0 Then x = 0.1
        list.Add(x, 0)

        x = cntAgeLessThan90Days
        If x = 0 Then x = 0.1
        list.Add(x, 0)

        ' Generate a dark blue bar without a legend entry
        myPane.AddBar("", list, Color.DarkBlue)

        ' Calculate the Axis Scale Ranges
        zgc.AxisChange()

    End Sub

#End Region

#Region " Methods - Generate Report "

    ''' <summary>
    ''' Writes the finished report to a Reports folder under the executable's folder and then opens
    ''' it. The file name is built from the date, a code for the scanned location and the first free
    ''' counter. The chart controls must already be drawn, and ReportString is left empty once the
    ''' file has been written.
    ''' </summary>
    Private Sub GenerateReport()

        On Error Resume Next

        Dim strDateString As String
        Dim strNewFileName As String
        Dim strReportCode As String = ""

        ' First check if the Reports directory exists
        Dim strAppPath As String = Application.ExecutablePath
        Dim DirChar As String = "\"
        ' InStrRev returns the 1-based position of the last backslash, and Left keeps the path up
        ' to and including it. For example, C:\Tools\app.exe gives 9, so strAppPath becomes
        ' C:\Tools\ and then C:\Tools\Reports.
        Dim pos As Long = InStrRev(strAppPath, DirChar, -1, CompareMethod.Binary)
        strAppPath = Microsoft.VisualBasic.Left(strAppPath, pos)
        strAppPath = strAppPath & "Reports"

        ' CreateDirectory also creates any missing parent folders along the path.
        If Not System.IO.Directory.Exists(strAppPath) Then
            System.IO.Directory.CreateDirectory(strAppPath)
        End If

        ' Set the Report file string

        If UsingMappedDriveForReport Then
            ' For a mapped drive, the code is the text after the last backslash of
            ' NetShareReportNameDir; the +1 skips the backslash itself. For example, \\srv\team
            ' gives 6 + 1 = 7 and the code team.
            pos = InStrRev(NetShareReportNameDir, DirChar, -1, CompareMethod.Binary) + 1
            strReportCode = Microsoft.VisualBasic.Mid(NetShareReportNameDir, pos)
        Else
            If strIsDriveOrFolder = "Folder" Then
                ' A folder path may use either separator, so the later of the last backslash and
                ' the last slash wins. For example, D:\Share\Finance gives 9 + 1 = 10 and the code
                ' Finance. A path that ends in a separator yields an empty code.
                pos = Math.Max(InStrRev(SelectedRootDir, DirChar, -1, CompareMethod.Binary), InStrRev(SelectedRootDir, "/", -1, CompareMethod.Binary)) + 1
                strReportCode = Microsoft.VisualBasic.Mid(SelectedRootDir, pos)
            End If
            If strIsDriveOrFolder = "Drive" Then
                ' For a whole drive, the code is just the first character, such as E from E:\. If
                ' strIsDriveOrFolder is neither Folder nor Drive, the code stays empty.
                strReportCode = Microsoft.VisualBasic.Left(SelectedRootDir, 1)
            End If
        End If


        ' Set the date and file name
        strDateString = Today.ToString("yyyyMMdd", System.Globalization.CultureInfo.CurrentCulture)

        ' Generate the in-memory output string from the Template
        TemplateToString()
        ' The template has to be loaded before this step, since both calls edit ReportString in
        ' place. Pictures are spliced in before the placeholders are filled, so ReplaceImages'
        ' fixed start offset of 50000 still measures against the template's own text.
        ReplaceImages()
        ReplaceVariables()

        ' Create an output file and write the report string out to disk
        Dim lngCnt As Long
        ' Tries counters 1, 2, 3 and so on, and writes to the first file name that does not yet
        ' exist, so earlier reports for the same day and location are kept. If every name up to
        ' 65000 exists, no file is written.
        For lngCnt = 1 To 65000

            ' The name joins a fixed prefix, the yyyyMMdd date, the report code and the counter
            ' with underscores, and ends in .doc. With _1 and _2 already present, the report goes
            ' to _3.
            strNewFileName = IO.Path.Combine(strAppPath, "DriveSight_" & strDateString & "_" & strReportCode & "_" & lngCnt & ".doc")
            If Not System.IO.File.Exists(strNewFileName) Then
                ' If the StreamWriter constructor throws, On Error Resume Next leaves FS as
                ' Nothing and moves on. The check below then catches the failure and shows
                ' Err.Description from that exception.
                Dim FS As New System.IO.StreamWriter(strNewFileName)
                If FS Is Nothing Then
                    MsgBox("The report could not be written to " & strAppPath & "." & ControlChars.NewLine & ControlChars.NewLine & Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "DriveSight for SharePoint")
                    Exit Sub
                End If
                ' The whole report string is written in one call using StreamWriter's default
                ' UTF-8 encoding.
                FS.Write(ReportString)
                FS.Close()

                Application.DoEvents()

                ' Clear the output string
                ReportString = ""

                ' Open the official copy
                System.Diagnostics.Process.Start(strNewFileName)

                Application.DoEvents()

                ' Leaving here stops the counter loop after the first successful write, so each
                ' call produces one report file at most.
                Exit Sub
            End If
            strNewFileName = ""

        Next

    End Sub

    ''' <summary>
    ''' Overwrites ReportString with the text of the ReportBase1 resource, discarding anything an
    ''' earlier run left there; ReplaceImages and ReplaceVariables then edit that text.
    ''' </summary>
    Public Shared Function TemplateToString()

        On Error Resume Next

        ' Load the document template into the report string
        ReportString = My.Resources.ReportBase1

    End Function

    ''' <summary>
    ''' Replaces the data of four pictures in the RTF template with JPEG captures of the charts, in
    ''' the order Indexable, Blocked, Age, ByFileType. For each picture it finds the next "blipuid",
    ''' the "}" after it and the next "00}}{" after that. Everything from the character after that
    ''' "}" up to and including the first "0" of "00}}{" is replaced by the new hex, so the hex ends
    ''' up followed by "0}}{".
    ''' </summary>
    Public Function ReplaceImages()

        On Error Resume Next

        Dim StartTag As String
        Dim MiddleTag As String
        Dim EndTag As String

        Dim strNewStringPtOne As String
        Dim strNewStringPtTwo As String
        Dim intStartTagPos As Integer
        Dim intEndTagPos As Integer
        Dim intImageStartPos As Integer
        Dim intMiddleTagPos As Integer

        ' GET HEX STRINGS
        ' ---------------
        Dim imgHex_1$
        Dim imgHex_2$
        Dim imgHex_3$
        Dim imgHex_4$

        Dim b_1 As Bitmap
        Dim b_2 As Bitmap
        Dim b_3 As Bitmap
        Dim b_4 As Bitmap

        StartTag = "blipuid"
        EndTag = "}"
        MiddleTag = "00}}{"

        ' Each chart is captured and converted to lowercase hex just before its own splice.
        b_1 = CreateScreenshot(chart_Indexable)
        imgHex_1$ = ConvertBMPtoHex(b_1)
        imgHex_1 = LCase(imgHex_1)

        ' The first search starts at character 50000, so any "blipuid" earlier in the template is
        ' passed over.
        intStartTagPos = InStr(50000, ReportString, StartTag)
        intEndTagPos = InStr(intStartTagPos, ReportString, EndTag)
        ' Picture data begins right after the "}" that closes the blipuid group.
        intImageStartPos = intEndTagPos + 1
        intMiddleTagPos = InStr(intImageStartPos, ReportString, MiddleTag)

        ' Left keeps the template up to and including that "}". Mid starts one past the middle
        ' tag's first character, which drops the old picture data and that one "0".
        strNewStringPtOne = Microsoft.VisualBasic.Left(ReportString, intImageStartPos - 1)
        Application.DoEvents()
        strNewStringPtTwo = Microsoft.VisualBasic.Mid(ReportString, intMiddleTagPos + 1)
        Application.DoEvents()

        ReportString = strNewStringPtOne & imgHex_1 & strNewStringPtTwo


        b_2 = CreateScreenshot(chart_Blocked)
        imgHex_2$ = ConvertBMPtoHex(b_2)
        imgHex_2 = LCase(imgHex_2)

        ' Searching again from the previous intEndTagPos still works after the string has changed.
        ' That position lies before the inserted hex, and lowercase hex digits can never form
        ' "blipuid" or "}", so the search runs past the new picture to the next one.
        intStartTagPos = InStr(intEndTagPos, ReportString, StartTag)
        intEndTagPos = InStr(intStartTagPos, ReportString, EndTag)
        intImageStartPos = intEndTagPos + 1
        intMiddleTagPos = InStr(intImageStartPos, ReportString, MiddleTag)

        strNewStringPtOne = Microsoft.VisualBasic.Left(ReportString, intImageStartPos - 1)
        Application.DoEvents()
        strNewStringPtTwo = Microsoft.VisualBasic.Mid(ReportString, intMiddleTagPos + 1)
        Application.DoEvents()

        ReportString = strNewStringPtOne & imgHex_2 & strNewStringPtTwo


        b_3 = CreateScreenshot(chart_Age)
        imgHex_3$ = ConvertBMPtoHex(b_3)
        imgHex_3 = LCase(imgHex_3)

        intStartTagPos = InStr(intEndTagPos, ReportString, StartTag)
        intEndTagPos = InStr(intStartTagPos, ReportString, EndTag)
        intImageStartPos = intEndTagPos + 1
        intMiddleTagPos = InStr(intImageStartPos, ReportString, MiddleTag)

        strNewStringPtOne = Microsoft.VisualBasic.Left(ReportString, intImageStartPos - 1)
        Application.DoEvents()
        strNewStringPtTwo = Microsoft.VisualBasic.Mid(ReportString, intMiddleTagPos + 1)
        Application.DoEvents()

        ReportString = strNewStringPtOne & imgHex_3 & strNewStringPtTwo


        b_4 = CreateScreenshot(chart_ByFileType)
        imgHex_4$ = ConvertBMPtoHex(b_4)
        imgHex_4 = LCase(imgHex_4)

        intStartTagPos = InStr(intEndTagPos, ReportString, StartTag)
        intEndTagPos = InStr(intStartTagPos, ReportString, EndTag)
        intImageStartPos = intEndTagPos + 1
        intMiddleTagPos = InStr(intImageStartPos, ReportString, MiddleTag)

        strNewStringPtOne = Microsoft.VisualBasic.Left(ReportString, intImageStartPos - 1)
        Application.DoEvents()
        strNewStringPtTwo = Microsoft.VisualBasic.Mid(ReportString, intMiddleTagPos + 1)
        Application.DoEvents()

        ReportString = strNewStringPtOne & imgHex_4 & strNewStringPtTwo

        ' Destroy temp variables
        strNewStringPtOne = ""
        strNewStringPtTwo = ""

        ' Each bitmap holds GDI+ resources and is disposed here, now that its hex is already in
        ' ReportString.
        b_1.Dispose()
        b_1 = Nothing
        imgHex_1 = ""
        b_2.Dispose()
        b_2 = Nothing
        imgHex_2 = ""
        b_3.Dispose()
        b_3 = Nothing
        imgHex_3 = ""
        b_4.Dispose()
        b_4 = Nothing
        imgHex_4 = ""

    End Function

    'Converts the bitmap to JPEG and returns its bytes as a hex string
    Public Shared Function ConvertBMPtoHex(ByVal myTmpImg As Bitmap) As String

        On Error Resume Next

        Dim MyJpegBytes() As Byte
        Dim ImageMemoryStream As New IO.MemoryStream
        ' The bitmap is re-encoded as JPEG into memory, and these JPEG bytes are what go into the
        ' report.
        myTmpImg.Save(ImageMemoryStream, Imaging.ImageFormat.Jpeg)
        ' VB array bounds are inclusive, so ReDim with Length - 1 gives exactly Length bytes. For
        ' example, a 12,000 byte stream gives indices 0 to 11,999.
        ReDim MyJpegBytes(ImageMemoryStream.Length - 1)
        ' Save leaves the stream position at its end, so the stream is rewound first; without
        ' this, Read would return no bytes.
        ImageMemoryStream.Seek(0, IO.SeekOrigin.Begin)
        ImageMemoryStream.Read(MyJpegBytes, 0, CInt(ImageMemoryStream.Length))
        ImageMemoryStream.Dispose()

        Dim MyImageAsHex As String
        ' Rework the Bytes as Hex values
        For Each b As Byte In MyJpegBytes
            ' Hex drops leading zeros, so PadLeft restores two digits per byte: 10 gives "A" and
            ' then "0A", while 255 gives "FF". The text is twice as long as the byte array, for
            ' example 24,000 characters for 12,000 bytes.
            MyImageAsHex &= Hex(b).PadLeft(2, "0"c)
        Next

        Return MyImageAsHex

    End Function

    ''' <summary>
    ''' Fills the [$NAME$] tokens in ReportString. Replace changes every occurrence, so a token used
    ''' twice in the template gets the same value in both places. Counts are written with ToString,
    ''' byte totals and averages go through SetBytes, and shares of sizTotalFiles go through
    ''' FormatPercent with two decimals.
    ''' </summary>
    Public Shared Sub ReplaceVariables()

        On Error Resume Next

        ' Put the date into the report file
        Dim Temp As String
        Dim MyStr As String

        Dim intTemp As Long

        ' =========================================
        ' Generate report title
        Temp = FormatDateTime(Now(), DateFormat.LongDate)
        ' The report date is the long date, then "  -  ", then the long time, both in the current
        ' culture's formats.
        Temp &= "  -  " & FormatDateTime(Now(), DateFormat.LongTime)
        ReportString = Replace(ReportString, "[$DATE$]", Temp)
        ' =========================================
        ' Get the root directory
        If UsingMappedDriveForReport Then
            If InStr(NetShareReportNameDir, "\") > 0 Then
                MyStr = NetShareReportNameDir
                ' In RTF a backslash starts a control word and braces open and close groups, so
                ' each is escaped with a backslash to appear literally. The 120 character cap is
                ' applied after escaping, so "C:\Data" counts as the 8 characters of "C:\\Data".
                MyStr = EscapeRtf(NetShareReportNameDir)
                Temp = Microsoft.VisualBasic.Left(MyStr, 120)
            End If
        Else
            ' The directory line is built only when SelectedRootDir contains a separator. The host
            ' name from Dns.GetHostName comes first in parentheses, followed by the escaped path.
            If InStr(SelectedRootDir, "\") > 0 Or InStr(SelectedRootDir, "/") > 0 Then
                MyStr = "(" & System.Net.Dns.GetHostName() & ")"
                MyStr &= "  -  " & EscapeRtf(SelectedRootDir)
                ' For example, if the host part plus the escaped path runs past 120 characters,
                ' only the first 120 are kept. If character 120 is the first backslash of an
                ' escaped pair, Temp ends in one lone backslash, and the check after this block
                ' trims it to 119.
                Temp = Microsoft.VisualBasic.Left(MyStr, 120)
            End If
        End If
        ' A cap that falls inside an escape leaves an odd run of backslashes at the end; the last
        ' one is dropped so it can't join the text that follows.
        If (Len(Temp) - Len(Temp.TrimEnd("\"c))) Mod 2 = 1 Then Temp = Microsoft.VisualBasic.Left(Temp, Len(Temp) - 1)
        ' =========================================
        ' Add "Cancelled" if WasCancelled is true
        If WasCancelled Then
            ' The cancellation note is appended after the 120 character cap and the backslash
            ' trim, so the cap never cuts it short.
            Temp &= "  *** Analysis Cancelled ***"
        End If
        ReportString = Replace(ReportString, "[$DIRECTORY$]", Temp)
        ' =========================================
        Temp = cntTotalFiles.ToString()
        ReportString = Replace(ReportString, "[$NUMBEROFFILES$]", Temp)
        ' =========================================
        Temp = SetBytes(sizTotalFiles)
        ReportString = Replace(ReportString, "[$SIZEOFFILES$]", Temp)
        ' =========================================
        Temp = SetBytes(sizTotalFiles / cntTotalFiles)
        ' Average size is total bytes over the file count, and VB's / gives a floating result:
        ' 1,000,000 bytes over 3 files is 333,333.33 before SetBytes formats it.
        ReportString = Replace(ReportString, "[$AVGFILESIZE$]", Temp)
        ' =========================================
        Temp = cntTotalFolders.ToString()
        ReportString = Replace(ReportString, "[$NUMBEROFFOLDERS$]", Temp)
        ' =========================================
        intTemp = cntTotalFiles / cntTotalFolders
        ' intTemp is a Long, so the Double from cntTotalFiles / cntTotalFolders was rounded to
        ' even on assignment: 7 files in 2 folders gives 3.5, which becomes 4, while 5 in 2 gives
        ' 2.5, which becomes 2.
        Temp = intTemp.ToString()
        ReportString = Replace(ReportString, "[$AVGFILESFOLDER$]", Temp)
        ' =========================================
        Temp = cntMaximumFolderDepth.ToString()
        ReportString = Replace(ReportString, "[$MAXFOLDERDEPTH$]", Temp)
        ' =========================================
        Temp = cntMaximumFilesPerFolder.ToString()
        ReportString = Replace(ReportString, "[$MAXFILESFOLDER$]", Temp)
        ' =========================================
        ' Replace the SharePoint variables
        ' =========================================
        Temp = cntFullyIndexableFiles.ToString()
        ' FC tokens take file counts for the four indexing categories, TS tokens their byte
        ' totals, AS tokens the average size per file and PER tokens each category's share of
        ' sizTotalFiles.
        ReportString = Replace(ReportString, "[$FCHIGHINDEX$]", Temp)
        ' =========================================
        Temp = cntPartiallyIndexableFiles.ToString()
        ReportString = Replace(ReportString, "[$FCPARTIALINDEX$]", Temp)
        ' =========================================
        Temp = cntNotBlockedNotIndexableFiles.ToString()
        ReportString = Replace(ReportString, "[$FCALLOWED$]", Temp)
        ' =========================================
        Temp = cntBlockedFiles.ToString()
        ReportString = Replace(ReportString, "[$FCBLOCKED$]", Temp)
        ' =========================================
        Temp = SetBytes(sizFullyIndexableFiles)
        ReportString = Replace(ReportString, "[$TSHIGHINDEX$]", Temp)
        ' =========================================
        Temp = SetBytes(sizPartiallyIndexableFiles)
        ReportString = Replace(ReportString, "[$TSPARTIALINDEX$]", Temp)
        ' =========================================
        Temp = SetBytes(sizNotBlockedNotIndexableFiles)
        ReportString = Replace(ReportString, "[$TSALLOWED$]", Temp)
        ' =========================================
        Temp = SetBytes(sizBlockedFiles)
        ReportString = Replace(ReportString, "[$TSBLOCKED$]", Temp)
        ' =========================================
        ' =========================================
        Temp = SetBytes(sizFullyIndexableFiles / cntFullyIndexableFiles)
        ' Each average divides a category's bytes by that category's own file count; for example,
        ' 900 bytes over 4 files gives 225 for SetBytes.
        ReportString = Replace(ReportString, "[$ASHIGHINDEX$]", Temp)
        ' =========================================
        Temp = SetBytes(sizPartiallyIndexableFiles / cntPartiallyIndexableFiles)
        ReportString = Replace(ReportString, "[$ASPARTIALINDEX$]", Temp)
        ' =========================================
        Temp = SetBytes(sizNotBlockedNotIndexableFiles / cntNotBlockedNotIndexableFiles)
        ReportString = Replace(ReportString, "[$ASALLOWED$]", Temp)
        ' =========================================
        Temp = SetBytes(sizBlockedFiles / cntBlockedFiles)
        ReportString = Replace(ReportString, "[$ASBLOCKED$]", Temp)
        ' =========================================
        ' =========================================
        Temp = FormatPercent(sizFullyIndexableFiles / sizTotalFiles, 2)
        ' FormatPercent multiplies by 100 and keeps two decimals, so 0.1234 becomes 12.34% in the
        ' current culture's format.
        ReportString = Replace(ReportString, "[$PERHIGHINDEX$]", Temp)
        ' =========================================
        Temp = FormatPercent(sizPartiallyIndexableFiles / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERPARTIALINDEX$]", Temp)
        ' =========================================
        Temp = FormatPercent(sizNotBlockedNotIndexableFiles / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERALLOWED$]", Temp)
        ' =========================================
        Temp = FormatPercent(sizBlockedFiles / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERBLOCKED$]", Temp)
        ' =========================================
        ' Replace the SharePoint last modified variables
        ' =========================================
        Temp = cntAgeLessThan90Days.ToString()
        ' The age bands use the same four token kinds: counts, byte totals, average size per file
        ' and share of all bytes.
        ReportString = Replace(ReportString, "[$FC90$]", Temp)
        ' =========================================
        Temp = cntAge3to12Months.ToString()
        ReportString = Replace(ReportString, "[$FC12MO$]", Temp)
        ' =========================================
        Temp = cntAge1to3Years.ToString()
        ReportString = Replace(ReportString, "[$FC13YEAR$]", Temp)
        ' =========================================
        Temp = cntAgeMoreThan3Years.ToString()
        ReportString = Replace(ReportString, "[$FCOVER3$]", Temp)
        ' =========================================
        Temp = SetBytes(sizAgeLessThan90Days)
        ReportString = Replace(ReportString, "[$TS90$]", Temp)
        ' =========================================
        Temp = SetBytes(sizAge3to12Months)
        ReportString = Replace(ReportString, "[$TS12MO$]", Temp)
        ' =========================================
        Temp = SetBytes(sizAge1to3Years)
        ReportString = Replace(ReportString, "[$TS13YEAR$]", Temp)
        ' =========================================
        Temp = SetBytes(sizAgeMoreThan3Years)
        ReportString = Replace(ReportString, "[$TSOVER3$]", Temp)
        ' =========================================
        Temp = SetBytes(sizAgeLessThan90Days / cntAgeLessThan90Days)
        ReportString = Replace(ReportString, "[$AS90$]", Temp)
        ' =========================================
        Temp = SetBytes(sizAge3to12Months / cntAge3to12Months)
        ReportString = Replace(ReportString, "[$AS12MO$]", Temp)
        ' =========================================
        Temp = SetBytes(sizAge1to3Years / cntAge1to3Years)
        ReportString = Replace(ReportString, "[$AS13YEAR$]", Temp)
        ' =========================================
        Temp = SetBytes(sizAgeMoreThan3Years / cntAgeMoreThan3Years)
        ReportString = Replace(ReportString, "[$ASOVER3$]", Temp)
        ' =========================================
        Temp = FormatPercent(sizAgeLessThan90Days / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PER90$]", Temp)
        ' =========================================
        Temp = FormatPercent(sizAge3to12Months / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PER12MO$]", Temp)
        ' =========================================
        Temp = FormatPercent(sizAge1to3Years / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PER13YEAR$]", Temp)
        ' =========================================
        Temp = FormatPercent(sizAgeMoreThan3Years / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PEROVER3$]", Temp)
        ' =========================================
        ' Replace the count variables set by the function
        ' =========================================
        Temp = cntRunningTotalDocs.ToString()
        ' Token text and counter names do not always match, for example [$FCJPG$] takes
        ' cntRunningTotalImages and [$FCMPG$] takes cntRunningTotalVideos, so the pairing is
        ' defined by these lines.
        ReportString = Replace(ReportString, "[$FCDOC$]", Temp)
        ' =========================================
        Temp = cntRunningTotalExcel.ToString()
        ReportString = Replace(ReportString, "[$FCXLS$]", Temp)
        ' =========================================
        Temp = cntRunningTotalPPTs.ToString()
        ReportString = Replace(ReportString, "[$FCPPT$]", Temp)
        ' =========================================
        Temp = cntRunningTotalPDFs.ToString()
        ReportString = Replace(ReportString, "[$FCPDF$]", Temp)
        ' =========================================
        Temp = cntRunningTotalArchives.ToString()
        ReportString = Replace(ReportString, "[$FCZIP$]", Temp)
        ' =========================================
        Temp = cntRunningTotalCABs.ToString()
        ReportString = Replace(ReportString, "[$FCCAB$]", Temp)
        ' =========================================
        Temp = cntRunningTotalISOs.ToString()
        ReportString = Replace(ReportString, "[$FCISO$]", Temp)
        ' =========================================
        Temp = cntRunningTotalVHDs.ToString()
        ReportString = Replace(ReportString, "[$FCVHD$]", Temp)
        ' =========================================
        Temp = cntRunningTotalImages.ToString()
        ReportString = Replace(ReportString, "[$FCJPG$]", Temp)
        ' =========================================
        Temp = cntRunningTotalAudios.ToString()
        ReportString = Replace(ReportString, "[$FCMP3$]", Temp)
        ' =========================================
        Temp = cntRunningTotalVideos.ToString()
        ReportString = Replace(ReportString, "[$FCMPG$]", Temp)
        ' =========================================
        Temp = cntRunningTotalEXEs.ToString()
        ReportString = Replace(ReportString, "[$FCEXE$]", Temp)
        ' =========================================
        Temp = cntRunningTotalSysFiles.ToString()
        ReportString = Replace(ReportString, "[$FCSYS$]", Temp)
        ' =========================================
        Temp = cntRunningTotalXML.ToString()
        ReportString = Replace(ReportString, "[$FCXML$]", Temp)
        ' =========================================
        Temp = cntRunningTotalMDB.ToString()
        ReportString = Replace(ReportString, "[$FCMDB$]", Temp)
        ' =========================================
        Temp = cntRunningTotalDrawings.ToString()
        ReportString = Replace(ReportString, "[$FCDWG$]", Temp)
        ' =========================================
        Temp = cntRunningTotalTexts.ToString()
        ReportString = Replace(ReportString, "[$FCTXT$]", Temp)
        ' =========================================
        ' Replace the size variables set by the function
        ' =========================================
        Temp = SetBytes(RunningTotalDocs)
        ' Byte totals per file type come from the RunningTotal fields, the size counterparts of
        ' the cnt counters above.
        ReportString = Replace(ReportString, "[$TSDOC$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalExcel)
        ReportString = Replace(ReportString, "[$TSXLS$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalPPTs)
        ReportString = Replace(ReportString, "[$TSPPT$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalPDFs)
        ReportString = Replace(ReportString, "[$TSPDF$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalArchives)
        ReportString = Replace(ReportString, "[$TSZIP$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalCABs)
        ReportString = Replace(ReportString, "[$TSCAB$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalISOs)
        ReportString = Replace(ReportString, "[$TSISO$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalVHDs)
        ReportString = Replace(ReportString, "[$TSVHD$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalImages)
        ReportString = Replace(ReportString, "[$TSJPG$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalAudios)
        ReportString = Replace(ReportString, "[$TSMP3$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalVideos)
        ReportString = Replace(ReportString, "[$TSMPG$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalEXEs)
        ReportString = Replace(ReportString, "[$TSEXE$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalSysFiles)
        ReportString = Replace(ReportString, "[$TSSYS$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalXML)
        ReportString = Replace(ReportString, "[$TSXML$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalMDB)
        ReportString = Replace(ReportString, "[$TSMDB$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalDrawings)
        ReportString = Replace(ReportString, "[$TSDWG$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalTexts)
        ReportString = Replace(ReportString, "[$TSTXT$]", Temp)
        ' =========================================
        ' Replace the average size variables
        ' =========================================
        Temp = SetBytes(RunningTotalDocs / cntRunningTotalDocs)
        ' Each average pairs a RunningTotal size with the cnt count of the same type.
        ReportString = Replace(ReportString, "[$ASDOC$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalExcel / cntRunningTotalExcel)
        ReportString = Replace(ReportString, "[$ASXLS$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalPPTs / cntRunningTotalPPTs)
        ReportString = Replace(ReportString, "[$ASPPT$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalPDFs / cntRunningTotalPDFs)
        ReportString = Replace(ReportString, "[$ASPDF$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalArchives / cntRunningTotalArchives)
        ReportString = Replace(ReportString, "[$ASZIP$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalCABs / cntRunningTotalCABs)
        ReportString = Replace(ReportString, "[$ASCAB$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalISOs / cntRunningTotalISOs)
        ReportString = Replace(ReportString, "[$ASISO$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalVHDs / cntRunningTotalVHDs)
        ReportString = Replace(ReportString, "[$ASVHD$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalImages / cntRunningTotalImages)
        ReportString = Replace(ReportString, "[$ASJPG$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalAudios / cntRunningTotalAudios)
        ReportString = Replace(ReportString, "[$ASMP3$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalVideos / cntRunningTotalVideos)
        ReportString = Replace(ReportString, "[$ASMPG$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalEXEs / cntRunningTotalEXEs)
        ReportString = Replace(ReportString, "[$ASEXE$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalSysFiles / cntRunningTotalSysFiles)
        ReportString = Replace(ReportString, "[$ASSYS$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalXML / cntRunningTotalXML)
        ReportString = Replace(ReportString, "[$ASXML$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalMDB / cntRunningTotalMDB)
        ReportString = Replace(ReportString, "[$ASMDB$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalDrawings / cntRunningTotalDrawings)
        ReportString = Replace(ReportString, "[$ASDWG$]", Temp)
        ' =========================================
        Temp = SetBytes(RunningTotalTexts / cntRunningTotalTexts)
        ReportString = Replace(ReportString, "[$ASTXT$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalDocs / sizTotalFiles, 2)
        ' Each type's share is taken of sizTotalFiles, the same denominator the indexing and age
        ' tables use.
        ReportString = Replace(ReportString, "[$PERDOC$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalExcel / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERXLS$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalPPTs / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERPPT$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalPDFs / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERPDF$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalArchives / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERZIP$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalCABs / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERCAB$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalISOs / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERISO$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalVHDs / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERVHD$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalImages / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERJPG$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalAudios / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERMP3$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalVideos / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERMPG$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalEXEs / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PEREXE$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalSysFiles / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERSYS$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalXML / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERXML$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalMDB / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERMDB$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalDrawings / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERDWG$]", Temp)
        ' =========================================
        Temp = FormatPercent(RunningTotalTexts / sizTotalFiles, 2)
        ReportString = Replace(ReportString, "[$PERTXT$]", Temp)
        ' =========================================

    End Sub

    ''' <summary>
    ''' Escapes the characters that RTF reads as syntax, backslash and braces, so the text shows
    ''' as written.
    ''' </summary>
    Private Shared Function EscapeRtf(ByVal text As String) As String
        ' Backslashes must be doubled before braces are escaped. In the other order, the backslash
        ' added before each brace would be doubled too, turning { into \\{ instead of \{. For
        ' example, a\{b} becomes a\\\{b\}.
        Return Replace(Replace(Replace(text, "\", "\\"), "{", "\{"), "}", "\}")
    End Function

    ''' <summary>
    ''' Renders the control's client area into a new bitmap of the same size. The caller owns the
    ''' returned Bitmap and disposes it, as ReplaceImages does.
    ''' </summary>
    Private Shared Function CreateScreenshot(ByVal Control As Control) As Bitmap

        On Error Resume Next

        'Create a new Bitmap and draw the control to it
        Dim bm As New Bitmap(Control.ClientSize.Width, Control.ClientSize.Height)
        ' DrawToBitmap paints the control into the given rectangle of bm, which here is the whole
        ' bitmap starting at (0,0).
        Control.DrawToBitmap(bm, New Rectangle(0, 0, Control.ClientSize.Width, Control.ClientSize.Height))
        Return bm

    End Function

#End Region

End Class
