Imports System.IO

''' <summary>One test a job, through the main window as the program starts it.</summary>
Public Class JobTests

    <Fact>
    Public Sub StartShowsTheSavedListsAndTheDefaultNotice()
        Using form As DriveSightMain = StartFresh()
            Assert.Equal("Analysis", CurrentScreen)
            Assert.Equal(88, form.lst_BlockedFileTypes.Items.Count)
            Assert.Contains(".docx", form.lst_FullyIndexableFileTypes.Items.Cast(Of String)())
            Assert.Equal(4, form.lst_PartiallyIndexableFileTypes.Items.Count)
            Assert.Equal("Default configuration selected", form.lbl_DefaultConfigNotice.Text)
            Assert.False(form.btn_RestoreDefaultConfig.Visible)
        End Using
    End Sub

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
            Assert.Equal("3", form.txt_TotalNumberOfFolders.Text)
            Assert.Equal("3", form.txt_MaxFolderDepth.Text)
            Assert.Equal("2", form.txt_MaxFilesPerFolder.Text)
            Assert.Equal({"1", "1", "1", "2"}, {form.txt_cntBlockedFiles.Text, form.txt_cntFullyIndexableFiles.Text, form.txt_cntPartiallyIndexableFiles.Text, form.txt_cntNotBlockedNotIndexedFiles.Text})
            Assert.Equal("500 Bytes", form.txt_sizBlockedFiles.Text)
            Assert.Equal({"1", "1", "2", "1"}, {form.txt_AgeLessThan90Days.Text, form.txt_Age3to12Months.Text, form.txt_Age1to3Years.Text, form.txt_AgeMoreThan3Years.Text})
            Assert.Equal("1", form.txt_det_cnt_WordDocs.Text)
            Assert.Equal("1", form.txt_det_cnt_Images.Text)
            Assert.Equal("1", form.txt_det_cnt_EXEs.Text)
            Assert.Equal("0", form.txt_det_cnt_PDFs.Text)
            Assert.Equal("0 Bytes", form.txt_det_avg_PDFs.Text)
        End Using
    End Sub

End Class
