' Copies the scan totals held in the form's counters into the results text boxes, grouped as
' file-age bands, indexability classes and file types. For each group it shows a file count, a
' total size and an average size, with sizes and averages passed through SetBytes and each group's
' share of sizTotalFiles passed through FormatPercent to two decimals. The method only reads the
' counters and writes box text, so calling it again after the totals change redraws the figures
' from the current values. Boxes that a call skips keep whatever text they already held.
Imports ZedGraph
Imports Microsoft.Win32

Partial Public Class DriveSightMain
    Inherits System.Windows.Forms.Form

    Public Sub UpdateDriveSightText()
        ' Any runtime error, such as a failed conversion or a division that throws, jumps to the
        ' next statement, so one bad figure leaves that box's earlier text in place and the
        ' remaining boxes are still filled.
        On Error Resume Next
        ' The numeric count goes straight into Text through Visual Basic's implicit
        ' number-to-string conversion, so it is written even when it is zero.
        txt_AgeLessThan90Days.Text = cntAgeLessThan90Days
        ' Size and average are only written for a non-empty band, which keeps the average's
        ' division off a zero count; with a zero count these two boxes keep whatever text they had
        ' from an earlier call.
        If cntAgeLessThan90Days > 0 Then
            txt_sizLessThan90Days.Text = SetBytes(sizAgeLessThan90Days)
            ' Average is total bytes over file count, for example 3000 bytes over 4 files gives
            ' 750, which SetBytes then turns into display text.
            txt_avgLessThan90Days.Text = SetBytes(sizAgeLessThan90Days / cntAgeLessThan90Days)
        End If
        txt_Age3to12Months.Text = cntAge3to12Months
        If cntAge3to12Months > 0 Then
            txt_siz3to12Months.Text = SetBytes(sizAge3to12Months)
            txt_avg3to12Months.Text = SetBytes(sizAge3to12Months / cntAge3to12Months)
        End If
        txt_Age1to3Years.Text = cntAge1to3Years
        If cntAge1to3Years > 0 Then
            txt_siz1to3Years.Text = SetBytes(sizAge1to3Years)
            txt_avg1to3Years.Text = SetBytes(sizAge1to3Years / cntAge1to3Years)
        End If
        txt_AgeMoreThan3Years.Text = cntAgeMoreThan3Years
        If cntAgeMoreThan3Years > 0 Then
            txt_sizMoreThan3Years.Text = SetBytes(sizAgeMoreThan3Years)
            txt_avgMoreThan3Years.Text = SetBytes(sizAgeMoreThan3Years / cntAgeMoreThan3Years)
        End If

        ' Each share is the band's bytes divided by the bytes of all files, shown as a percentage
        ' with two decimals; for example 250 of 1000 bytes gives 0.25, shown as 25.00% in the
        ' current regional format.
        txt_pctLessThan90Days.Text = FormatPercent(sizAgeLessThan90Days / sizTotalFiles, 2)
        ' When both the band size and sizTotalFiles are zero the floating-point division gives
        ' NaN, and this check swaps that text for 0%, so an empty scan shows zeros instead of NaN;
        ' the same pairing repeats for every share below.
        If txt_pctLessThan90Days.Text = "NaN" Then txt_pctLessThan90Days.Text = "0%"
        txt_pct3to12Months.Text = FormatPercent(sizAge3to12Months / sizTotalFiles, 2)
        If txt_pct3to12Months.Text = "NaN" Then txt_pct3to12Months.Text = "0%"
        txt_pct1to3Years.Text = FormatPercent(sizAge1to3Years / sizTotalFiles, 2)
        If txt_pct1to3Years.Text = "NaN" Then txt_pct1to3Years.Text = "0%"
        txt_pctMoreThan3Years.Text = FormatPercent(sizAgeMoreThan3Years / sizTotalFiles, 2)
        If txt_pctMoreThan3Years.Text = "NaN" Then txt_pctMoreThan3Years.Text = "0%"

        ' The four indexability shares use the same total as the age bands, so each group is
        ' measured against the same byte count and, if the classes cover every file, adds up to
        ' about 100%.
        txt_pctNotBlockedNotIndexedFiles.Text = FormatPercent(sizNotBlockedNotIndexableFiles / sizTotalFiles, 2)
        If txt_pctNotBlockedNotIndexedFiles.Text = "NaN" Then txt_pctNotBlockedNotIndexedFiles.Text = "0%"
        txt_pctPartiallyIndexableFiles.Text = FormatPercent(sizPartiallyIndexableFiles / sizTotalFiles, 2)
        If txt_pctPartiallyIndexableFiles.Text = "NaN" Then txt_pctPartiallyIndexableFiles.Text = "0%"
        txt_pctFullyIndexableFiles.Text = FormatPercent(sizFullyIndexableFiles / sizTotalFiles, 2)
        If txt_pctFullyIndexableFiles.Text = "NaN" Then txt_pctFullyIndexableFiles.Text = "0%"
        txt_pctBlockedFiles.Text = FormatPercent(sizBlockedFiles / sizTotalFiles, 2)
        If txt_pctBlockedFiles.Text = "NaN" Then txt_pctBlockedFiles.Text = "0%"

        'Averages for Indexable Files
        If cntNotBlockedNotIndexableFiles > 0 Then txt_avgNotBlockedNotIndexedFiles.Text = SetBytes(sizNotBlockedNotIndexableFiles / cntNotBlockedNotIndexableFiles)
        ' Each average in this group is written only when its class has files, so a class with no
        ' files keeps its previous average text rather than an undefined quotient.
        If cntBlockedFiles > 0 Then txt_avgBlockedFiles.Text = SetBytes(sizBlockedFiles / cntBlockedFiles)
        If cntFullyIndexableFiles > 0 Then txt_avgFullyIndexableFiles.Text = SetBytes(sizFullyIndexableFiles / cntFullyIndexableFiles)
        If cntPartiallyIndexableFiles > 0 Then txt_avgPartiallyIndexableFiles.Text = SetBytes(sizPartiallyIndexableFiles / cntPartiallyIndexableFiles)


        ' Counts and sizes here are written without a guard, so a class with no files shows a
        ' count of 0 and whatever SetBytes gives for a zero size.
        txt_cntBlockedFiles.Text = cntBlockedFiles
        txt_sizBlockedFiles.Text = SetBytes(sizBlockedFiles)

        txt_cntFullyIndexableFiles.Text = cntFullyIndexableFiles
        txt_sizFullyIndexableFiles.Text = SetBytes(sizFullyIndexableFiles)

        txt_cntPartiallyIndexableFiles.Text = cntPartiallyIndexableFiles
        txt_sizPartiallyIndexableFiles.Text = SetBytes(sizPartiallyIndexableFiles)

        txt_cntNotBlockedNotIndexedFiles.Text = cntNotBlockedNotIndexableFiles
        txt_sizNotBlockedNotIndexedFiles.Text = SetBytes(sizNotBlockedNotIndexableFiles)

        ' COUNTS and SIZES

        txt_det_cnt_WordDocs.Text = cntRunningTotalDocs
        ' Per-type totals come from the running totals, and the box names keep the type labels
        ' used on the form, so the archive total goes to the ZIP boxes.
        txt_det_siz_WordDocs.Text = SetBytes(RunningTotalDocs)
        ' Unlike the age and indexability groups, the type averages divide without checking the
        ' count, so with no files of a type the quotient is not a real average, or the statement
        ' is skipped by the error handler.
        txt_det_avg_WordDocs.Text = SetBytes(RunningTotalDocs / cntRunningTotalDocs)
        ' If the average box ends up empty it is set to 0 Bytes, so a type with no files still
        ' shows a size; the same fallback follows every type average below.
        If txt_det_avg_WordDocs.Text = "" Then txt_det_avg_WordDocs.Text = "0 Bytes"

        txt_det_cnt_PPTs.Text = cntRunningTotalPPTs
        txt_det_siz_PPTs.Text = SetBytes(RunningTotalPPTs)
        txt_det_avg_PPTs.Text = SetBytes(RunningTotalPPTs / cntRunningTotalPPTs)
        If txt_det_avg_PPTs.Text = "" Then txt_det_avg_PPTs.Text = "0 Bytes"

        txt_det_cnt_Excel.Text = cntRunningTotalExcel
        txt_det_siz_Excel.Text = SetBytes(RunningTotalExcel)
        txt_det_avg_Excel.Text = SetBytes(RunningTotalExcel / cntRunningTotalExcel)
        If txt_det_avg_Excel.Text = "" Then txt_det_avg_Excel.Text = "0 Bytes"

        txt_det_cnt_PDFs.Text = cntRunningTotalPDFs
        txt_det_siz_PDFs.Text = SetBytes(RunningTotalPDFs)
        txt_det_avg_PDFs.Text = SetBytes(RunningTotalPDFs / cntRunningTotalPDFs)
        If txt_det_avg_PDFs.Text = "" Then txt_det_avg_PDFs.Text = "0 Bytes"

        txt_det_cnt_ZIPs.Text = cntRunningTotalArchives
        txt_det_siz_ZIPs.Text = SetBytes(RunningTotalArchives)
        txt_det_avg_ZIPs.Text = SetBytes(RunningTotalArchives / cntRunningTotalArchives)
        If txt_det_avg_ZIPs.Text = "" Then txt_det_avg_ZIPs.Text = "0 Bytes"

        txt_det_cnt_ISOs.Text = cntRunningTotalISOs
        txt_det_siz_ISOs.Text = SetBytes(RunningTotalISOs)
        txt_det_avg_ISOs.Text = SetBytes(RunningTotalISOs / cntRunningTotalISOs)
        If txt_det_avg_ISOs.Text = "" Then txt_det_avg_ISOs.Text = "0 Bytes"

        ' Each type block repeats the same steps: count, total through SetBytes, unguarded
        ' average, then the empty-text fallback, so a new file type needs all four lines plus its
        ' share line further down.
        txt_det_cnt_CABs.Text = cntRunningTotalCABs
        txt_det_siz_CABs.Text = SetBytes(RunningTotalCABs)
        txt_det_avg_CABs.Text = SetBytes(RunningTotalCABs / cntRunningTotalCABs)
        If txt_det_avg_CABs.Text = "" Then txt_det_avg_CABs.Text = "0 Bytes"

        txt_det_cnt_VHDs.Text = cntRunningTotalVHDs
        txt_det_siz_VHDs.Text = SetBytes(RunningTotalVHDs)
        txt_det_avg_VHDs.Text = SetBytes(RunningTotalVHDs / cntRunningTotalVHDs)
        If txt_det_avg_VHDs.Text = "" Then txt_det_avg_VHDs.Text = "0 Bytes"

        txt_det_cnt_Images.Text = cntRunningTotalImages
        txt_det_siz_Images.Text = SetBytes(RunningTotalImages)
        txt_det_avg_Images.Text = SetBytes(RunningTotalImages / cntRunningTotalImages)
        If txt_det_avg_Images.Text = "" Then txt_det_avg_Images.Text = "0 Bytes"

        txt_det_cnt_Audios.Text = cntRunningTotalAudios
        txt_det_siz_Audios.Text = SetBytes(RunningTotalAudios)
        txt_det_avg_Audios.Text = SetBytes(RunningTotalAudios / cntRunningTotalAudios)
        If txt_det_avg_Audios.Text = "" Then txt_det_avg_Audios.Text = "0 Bytes"

        txt_det_cnt_Videos.Text = cntRunningTotalVideos
        txt_det_siz_Videos.Text = SetBytes(RunningTotalVideos)
        txt_det_avg_Videos.Text = SetBytes(RunningTotalVideos / cntRunningTotalVideos)
        If txt_det_avg_Videos.Text = "" Then txt_det_avg_Videos.Text = "0 Bytes"

        txt_det_cnt_EXEs.Text = cntRunningTotalEXEs
        txt_det_siz_EXEs.Text = SetBytes(RunningTotalEXEs)
        txt_det_avg_EXEs.Text = SetBytes(RunningTotalEXEs / cntRunningTotalEXEs)
        If txt_det_avg_EXEs.Text = "" Then txt_det_avg_EXEs.Text = "0 Bytes"

        txt_det_cnt_SysFiles.Text = cntRunningTotalSysFiles
        txt_det_siz_SysFiles.Text = SetBytes(RunningTotalSysFiles)
        txt_det_avg_SysFiles.Text = SetBytes(RunningTotalSysFiles / cntRunningTotalSysFiles)
        If txt_det_avg_SysFiles.Text = "" Then txt_det_avg_SysFiles.Text = "0 Bytes"

        txt_det_cnt_XMLs.Text = cntRunningTotalXML
        txt_det_siz_XMLs.Text = SetBytes(RunningTotalXML)
        txt_det_avg_XMLs.Text = SetBytes(RunningTotalXML / cntRunningTotalXML)
        If txt_det_avg_XMLs.Text = "" Then txt_det_avg_XMLs.Text = "0 Bytes"

        txt_det_cnt_MDBs.Text = cntRunningTotalMDB
        txt_det_siz_MDBs.Text = SetBytes(RunningTotalMDB)
        txt_det_avg_MDBs.Text = SetBytes(RunningTotalMDB / cntRunningTotalMDB)
        If txt_det_avg_MDBs.Text = "" Then txt_det_avg_MDBs.Text = "0 Bytes"

        ' Drawings follow the same pattern as the other types, so they get the same empty-text
        ' fallback for their average.
        txt_det_cnt_Drawings.Text = cntRunningTotalDrawings
        txt_det_siz_Drawings.Text = SetBytes(RunningTotalDrawings)
        txt_det_avg_Drawings.Text = SetBytes(RunningTotalDrawings / cntRunningTotalDrawings)
        If txt_det_avg_Drawings.Text = "" Then txt_det_avg_Drawings.Text = "0 Bytes"

        txt_det_cnt_Texts.Text = cntRunningTotalTexts
        txt_det_siz_Texts.Text = SetBytes(RunningTotalTexts)
        txt_det_avg_Texts.Text = SetBytes(RunningTotalTexts / cntRunningTotalTexts)
        If txt_det_avg_Texts.Text = "" Then txt_det_avg_Texts.Text = "0 Bytes"

        'Last of the Percentages tab
        txt_det_pct_WordDocs.Text = FormatPercent(RunningTotalDocs / sizTotalFiles, 2)
        ' Type shares divide each running total by sizTotalFiles, the same total as the age and
        ' indexability shares, and NaN from a zero-over-zero division is replaced by 0%.
        If txt_det_pct_WordDocs.Text = "NaN" Then txt_det_pct_WordDocs.Text = "0%"
        txt_det_pct_PPTs.Text = FormatPercent(RunningTotalPPTs / sizTotalFiles, 2)
        If txt_det_pct_PPTs.Text = "NaN" Then txt_det_pct_PPTs.Text = "0%"
        txt_det_pct_Excel.Text = FormatPercent(RunningTotalExcel / sizTotalFiles, 2)
        If txt_det_pct_Excel.Text = "NaN" Then txt_det_pct_Excel.Text = "0%"
        txt_det_pct_PDFs.Text = FormatPercent(RunningTotalPDFs / sizTotalFiles, 2)
        If txt_det_pct_PDFs.Text = "NaN" Then txt_det_pct_PDFs.Text = "0%"
        ' The archive share is written to the ZIP box, so it follows the box name used on the form
        ' rather than the counter's name.
        txt_det_pct_ZIPs.Text = FormatPercent(RunningTotalArchives / sizTotalFiles, 2)
        If txt_det_pct_ZIPs.Text = "NaN" Then txt_det_pct_ZIPs.Text = "0%"
        txt_det_pct_ISOs.Text = FormatPercent(RunningTotalISOs / sizTotalFiles, 2)
        If txt_det_pct_ISOs.Text = "NaN" Then txt_det_pct_ISOs.Text = "0%"
        txt_det_pct_CABs.Text = FormatPercent(RunningTotalCABs / sizTotalFiles, 2)
        If txt_det_pct_CABs.Text = "NaN" Then txt_det_pct_CABs.Text = "0%"
        txt_det_pct_VHDs.Text = FormatPercent(RunningTotalVHDs / sizTotalFiles, 2)
        If txt_det_pct_VHDs.Text = "NaN" Then txt_det_pct_VHDs.Text = "0%"
        txt_det_pct_Images.Text = FormatPercent(RunningTotalImages / sizTotalFiles, 2)
        If txt_det_pct_Images.Text = "NaN" Then txt_det_pct_Images.Text = "0%"
        txt_det_pct_Audios.Text = FormatPercent(RunningTotalAudios / sizTotalFiles, 2)
        If txt_det_pct_Audios.Text = "NaN" Then txt_det_pct_Audios.Text = "0%"
        txt_det_pct_Videos.Text = FormatPercent(RunningTotalVideos / sizTotalFiles, 2)
        If txt_det_pct_Videos.Text = "NaN" Then txt_det_pct_Videos.Text = "0%"
        txt_det_pct_EXEs.Text = FormatPercent(RunningTotalEXEs / sizTotalFiles, 2)
        If txt_det_pct_EXEs.Text = "NaN" Then txt_det_pct_EXEs.Text = "0%"
        txt_det_pct_SysFiles.Text = FormatPercent(RunningTotalSysFiles / sizTotalFiles, 2)
        If txt_det_pct_SysFiles.Text = "NaN" Then txt_det_pct_SysFiles.Text = "0%"
        txt_det_pct_Drawings.Text = FormatPercent(RunningTotalDrawings / sizTotalFiles, 2)
        If txt_det_pct_Drawings.Text = "NaN" Then txt_det_pct_Drawings.Text = "0%"
        txt_det_pct_XMLs.Text = FormatPercent(RunningTotalXML / sizTotalFiles, 2)
        If txt_det_pct_XMLs.Text = "NaN" Then txt_det_pct_XMLs.Text = "0%"
        ' The share lines are not in the same order as the count blocks above, so a maintainer
        ' matching a type must find its box by name, not by position.
        txt_det_pct_Texts.Text = FormatPercent(RunningTotalTexts / sizTotalFiles, 2)
        If txt_det_pct_Texts.Text = "NaN" Then txt_det_pct_Texts.Text = "0%"
        ' The database share is the last box written; after it the method returns without any
        ' further refresh, leaving every figure as set by this call.
        txt_det_pct_MDBs.Text = FormatPercent(RunningTotalMDB / sizTotalFiles, 2)
        If txt_det_pct_MDBs.Text = "NaN" Then txt_det_pct_MDBs.Text = "0%"

    End Sub

End Class
