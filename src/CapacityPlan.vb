Option Explicit On
Option Strict On

Public Class CapacityPlan

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        Me.Close()
    End Sub

    Private Sub CapacityPlan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' sizTotalFiles and cntTotalFiles must be set before the form loads.
        Call CalculateCapacity()
    End Sub

    Private Sub CalculateCapacity()
        Dim dblAvgFileSize As Double
        Dim dblIndexRatio As Double
        Dim dblIndexSize As Double
        Dim dblDiskSpaceSize As Double
        Dim dblSearchDBSize As Double
        Dim dblCrawlRate As Double
        Dim dblEstTimeFullCrawl As Double
        Dim dblEstTimeIncrCrawl As Double

        'Set initial values
        dblIndexRatio = 1

        'Before calculating index size we need to get the average file size for the drive
        dblAvgFileSize = sizTotalFiles / cntTotalFiles

        'Now, if the average file size is greater than 1k (not super small)
        If dblAvgFileSize > 10000 Then
            ' Average above 10000 bytes indexes at 5%, above 1000 at 12%, otherwise at the full
            ' size. E.g. 2 GB over 50,000 files averages 40,000 bytes, giving a 100 MB index.
            dblIndexRatio = 0.05
        ElseIf dblAvgFileSize > 1000 Then
            dblIndexRatio = 0.12
        End If


        'Calculate the estimated index size
        dblIndexSize = sizTotalFiles * dblIndexRatio
        'Calculate the estimated disk space for the index
        dblDiskSpaceSize = dblIndexSize * 2.85
        'And estimate the SSP Search DB Size
        dblSearchDBSize = dblIndexSize * 4
        'Now determine the estimated crawl time
        'First, we assume we can process 15FPS (files/sec), which is reasonable for a file share
        dblCrawlRate = 15
        'Full crawl rate
        dblEstTimeFullCrawl = cntTotalFiles / dblCrawlRate
        ' Incremental is taken as 2% of the full crawl: 54,000 files at 15 FPS is 3600s full, 72s
        ' incremental.
        dblEstTimeIncrCrawl = dblEstTimeFullCrawl * 0.02

        'Set controls
        Dim tspTime As TimeSpan
        tspTime = TimeSpan.FromSeconds(dblEstTimeFullCrawl)
        ' Whole hours come from TotalHours so crawls longer than a day are not wrapped into days.
        txt_EstimatedTimeFullCrawl.Text = Math.Floor(tspTime.TotalHours).ToString & "h " & tspTime.Minutes.ToString & "m " & tspTime.Seconds.ToString & "s"
        tspTime = TimeSpan.FromSeconds(dblEstTimeIncrCrawl)
        txt_EstimatedTimeIncremental.Text = Math.Floor(tspTime.TotalHours).ToString & "h " & tspTime.Minutes.ToString & "m " & tspTime.Seconds.ToString & "s"
        txt_IndexSize.Text = SetBytes(dblIndexSize)
        txt_RecommendedDiskSpace.Text = SetBytes(dblDiskSpaceSize)
        txt_EstimatedSearchDBSize.Text = SetBytes(dblSearchDBSize)
    End Sub
End Class
