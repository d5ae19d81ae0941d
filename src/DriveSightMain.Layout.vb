Imports System.Windows.Forms
Imports System.IO
Imports System.Drawing.Drawing2D.LineCap
Imports System.Xml
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Globalization.CultureInfo

Partial Public Class DriveSightMain
    Inherits System.Windows.Forms.Form

#Region "Hold for Current Design"

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to each field, and assigning a new control to the field
    ''' moves those handlers with it. The results panel shows the matching statistics through
    ''' separate Labels, such as txt_AverageFileSize and txt_MaxFolderDepth.
    ''' </summary>
    Friend WithEvents avgFileSize As System.Windows.Forms.TextBox
    Friend WithEvents maxFileSize As System.Windows.Forms.TextBox
    Friend WithEvents TotalFolderDepth As System.Windows.Forms.TextBox
    Friend WithEvents AverageFilesPerFolder As System.Windows.Forms.TextBox
    Friend WithEvents MaxFilesInFolder As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The cnt and siz prefixes match the totals cleared by ResetVariables. Those totals end in
    ''' Files, as in cntBlockedFiles and sizBlockedFiles, so names like cntBlocked here refer to
    ''' these text boxes and not to the counters.
    ''' </summary>
    Friend WithEvents cntFullyIndexable As System.Windows.Forms.TextBox
    Friend WithEvents cntPartiallyIndexable As System.Windows.Forms.TextBox
    Friend WithEvents cntNotBlockedNotIndexed As System.Windows.Forms.TextBox
    Friend WithEvents cntBlocked As System.Windows.Forms.TextBox
    Friend WithEvents sizFullyIndexable As System.Windows.Forms.TextBox
    Friend WithEvents sizPartiallyIndexable As System.Windows.Forms.TextBox
    Friend WithEvents sizNotBlockedNotIndexed As System.Windows.Forms.TextBox
    Friend WithEvents sizBlocked As System.Windows.Forms.TextBox

#End Region

    ''' <summary>
    ''' The alias names the ANSI entry point, which matches how a Declare without a charset modifier
    ''' marshals String arguments. Switching to PlaySoundW would also need Declare Unicode. The call
    ''' returns nonzero when the sound plays.
    ''' </summary>
    Private Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (ByVal lpszName As String, ByVal hModule As Int32, ByVal dwFlags As Int32) As Int32

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DriveSightMain))
        Me.txt_AddPartiallyIndexableFile = New System.Windows.Forms.TextBox()
        Me.txt_AddFullyIndexableFile = New System.Windows.Forms.TextBox()
        Me.btn_AddPartiallyIndexableFile = New System.Windows.Forms.Button()
        Me.btn_AddFullyIndexableFile = New System.Windows.Forms.Button()
        Me.btn_RemovePartiallyIndexableFile = New System.Windows.Forms.Button()
        Me.Btn_RemoveFullyIndexableFile = New System.Windows.Forms.Button()
        Me.txt_AddBlockedFile = New System.Windows.Forms.TextBox()
        Me.btn_RemoveBlockedFile = New System.Windows.Forms.Button()
        Me.btn_AddBlockedFile = New System.Windows.Forms.Button()
        Me.lst_BlockedFileTypes = New System.Windows.Forms.ListBox()
        Me.lst_FullyIndexableFileTypes = New System.Windows.Forms.ListBox()
        Me.lst_PartiallyIndexableFileTypes = New System.Windows.Forms.ListBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txt_EnterDriveOrFolder = New System.Windows.Forms.TextBox()
        Me.txt_det_pct_Texts = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_Texts = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_Texts = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_Texts = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txt_det_pct_Drawings = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_Drawings = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_Drawings = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_Drawings = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txt_det_pct_MDBs = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_MDBs = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_MDBs = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_MDBs = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txt_det_pct_EXEs = New System.Windows.Forms.TextBox()
        Me.txt_det_pct_SysFiles = New System.Windows.Forms.TextBox()
        Me.txt_det_pct_XMLs = New System.Windows.Forms.TextBox()
        Me.txt_det_pct_Videos = New System.Windows.Forms.TextBox()
        Me.txt_det_pct_Audios = New System.Windows.Forms.TextBox()
        Me.txt_det_pct_Images = New System.Windows.Forms.TextBox()
        Me.txt_det_pct_VHDs = New System.Windows.Forms.TextBox()
        Me.txt_det_pct_ISOs = New System.Windows.Forms.TextBox()
        Me.txt_det_pct_CABs = New System.Windows.Forms.TextBox()
        Me.txt_det_pct_ZIPs = New System.Windows.Forms.TextBox()
        Me.txt_det_pct_PDFs = New System.Windows.Forms.TextBox()
        Me.txt_det_pct_PPTs = New System.Windows.Forms.TextBox()
        Me.txt_det_pct_Excel = New System.Windows.Forms.TextBox()
        Me.txt_det_pct_WordDocs = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_XMLs = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_SysFiles = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_EXEs = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_Videos = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_Audios = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_Images = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_VHDs = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_ISOs = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_CABs = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_ZIPs = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_Excel = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_PPTs = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_PDFs = New System.Windows.Forms.TextBox()
        Me.txt_det_avg_WordDocs = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_XMLs = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_SysFiles = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_EXEs = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_Videos = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_Audios = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_Images = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_VHDs = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_ISOs = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_CABs = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_ZIPs = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_Excel = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_PPTs = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_PDFs = New System.Windows.Forms.TextBox()
        Me.txt_det_siz_WordDocs = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_EXEs = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_SysFiles = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_XMLs = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_Images = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_Audios = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_Videos = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_ZIPs = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_CABs = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_ISOs = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_VHDs = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_Excel = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_PPTs = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_PDFs = New System.Windows.Forms.TextBox()
        Me.txt_det_cnt_WordDocs = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.btn_SelectFolder = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.pnl_LeftNav = New System.Windows.Forms.Panel()
        Me.btn_Reporting_New = New System.Windows.Forms.PictureBox()
        Me.btn_Configure_New = New System.Windows.Forms.PictureBox()
        Me.btn_About_New = New System.Windows.Forms.PictureBox()
        Me.btn_Analysis_New = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btn_Report = New System.Windows.Forms.Button()
        Me.Btn_Analyze = New System.Windows.Forms.Button()
        Me.pnl_Analyze = New System.Windows.Forms.Panel()
        Me.lbl_NonDefaultConfig = New System.Windows.Forms.Label()
        Me.btn_Report2 = New System.Windows.Forms.Button()
        Me.lbl_ScanRateTop = New System.Windows.Forms.Label()
        Me.txt_ElapsedTime = New System.Windows.Forms.Label()
        Me.txt_WorkingDirectoryStatus = New System.Windows.Forms.Label()
        Me.pic_SubHeaderRightStretch = New System.Windows.Forms.PictureBox()
        Me.pnl_Details = New System.Windows.Forms.Panel()
        Me.pic_SubHeaderLeft = New System.Windows.Forms.PictureBox()
        Me.pnl_Results = New System.Windows.Forms.Panel()
        Me.txt_pctMoreThan3Years = New System.Windows.Forms.Label()
        Me.txt_avgMoreThan3Years = New System.Windows.Forms.Label()
        Me.txt_pct1to3Years = New System.Windows.Forms.Label()
        Me.txt_avg1to3Years = New System.Windows.Forms.Label()
        Me.txt_sizMoreThan3Years = New System.Windows.Forms.Label()
        Me.txt_siz1to3Years = New System.Windows.Forms.Label()
        Me.txt_pct3to12Months = New System.Windows.Forms.Label()
        Me.txt_avg3to12Months = New System.Windows.Forms.Label()
        Me.txt_siz3to12Months = New System.Windows.Forms.Label()
        Me.txt_AgeMoreThan3Years = New System.Windows.Forms.Label()
        Me.txt_Age1to3Years = New System.Windows.Forms.Label()
        Me.txt_Age3to12Months = New System.Windows.Forms.Label()
        Me.txt_pctLessThan90Days = New System.Windows.Forms.Label()
        Me.txt_avgLessThan90Days = New System.Windows.Forms.Label()
        Me.txt_sizLessThan90Days = New System.Windows.Forms.Label()
        Me.txt_AgeLessThan90Days = New System.Windows.Forms.Label()
        Me.txt_pctBlockedFiles = New System.Windows.Forms.Label()
        Me.txt_avgBlockedFiles = New System.Windows.Forms.Label()
        Me.txt_sizBlockedFiles = New System.Windows.Forms.Label()
        Me.txt_pctNotBlockedNotIndexedFiles = New System.Windows.Forms.Label()
        Me.txt_avgNotBlockedNotIndexedFiles = New System.Windows.Forms.Label()
        Me.txt_sizNotBlockedNotIndexedFiles = New System.Windows.Forms.Label()
        Me.txt_pctPartiallyIndexableFiles = New System.Windows.Forms.Label()
        Me.txt_avgPartiallyIndexableFiles = New System.Windows.Forms.Label()
        Me.txt_sizPartiallyIndexableFiles = New System.Windows.Forms.Label()
        Me.txt_pctFullyIndexableFiles = New System.Windows.Forms.Label()
        Me.txt_avgFullyIndexableFiles = New System.Windows.Forms.Label()
        Me.txt_sizFullyIndexableFiles = New System.Windows.Forms.Label()
        Me.txt_cntBlockedFiles = New System.Windows.Forms.Label()
        Me.txt_cntNotBlockedNotIndexedFiles = New System.Windows.Forms.Label()
        Me.txt_cntPartiallyIndexableFiles = New System.Windows.Forms.Label()
        Me.txt_cntFullyIndexableFiles = New System.Windows.Forms.Label()
        Me.txt_MaxFilesPerFolder = New System.Windows.Forms.Label()
        Me.txt_MaxFolderDepth = New System.Windows.Forms.Label()
        Me.txt_AvgFilesPerFolder = New System.Windows.Forms.Label()
        Me.txt_TotalNumberOfFolders = New System.Windows.Forms.Label()
        Me.txt_MaximumFileSize = New System.Windows.Forms.Label()
        Me.txt_AverageFileSize = New System.Windows.Forms.Label()
        Me.txt_sizTotalFiles = New System.Windows.Forms.Label()
        Me.txt_cntTotalFiles = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pnl_Configure = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_DefaultConfigNotice = New System.Windows.Forms.Label()
        Me.pnl_ConfigDetails = New System.Windows.Forms.Panel()
        Me.lbl_ConfigDescription3 = New System.Windows.Forms.Label()
        Me.lbl_ConfigDescription2 = New System.Windows.Forms.Label()
        Me.lbl_ConfigDescription1 = New System.Windows.Forms.Label()
        Me.lst_PartiallyIndexableFileTypesDEFAULT = New System.Windows.Forms.ListBox()
        Me.btn_RestoreDefaultConfig = New System.Windows.Forms.Button()
        Me.lst_FullyIndexableFileTypesDEFAULT = New System.Windows.Forms.ListBox()
        Me.lst_BlockedFileTypesDEFAULT = New System.Windows.Forms.ListBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.pic_MainHeaderLeft = New System.Windows.Forms.PictureBox()
        Me.pic_MainHeaderRightStretch = New System.Windows.Forms.PictureBox()
        Me.pnl_MainBanner = New System.Windows.Forms.Panel()
        Me.pnl_About = New System.Windows.Forms.Panel()
        Me.pnl_About2 = New System.Windows.Forms.Panel()
        Me.lbl_Version = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txt_AboutTELDEVIA = New System.Windows.Forms.TextBox()
        Me.txt_AboutDriveSight = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_AboutTELDEVIA_Bullets = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.pnl_Reports = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt_ReportingBlurb = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pic_SubHeaderRightStretch2 = New System.Windows.Forms.PictureBox()
        Me.pnl_SubHeaderStretch2 = New System.Windows.Forms.Panel()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.pnl_LeftNav.SuspendLayout()
        CType(Me.btn_Reporting_New, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Configure_New, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_About_New, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_Analysis_New, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Analyze.SuspendLayout()
        CType(Me.pic_SubHeaderRightStretch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Details.SuspendLayout()
        CType(Me.pic_SubHeaderLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Results.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Configure.SuspendLayout()
        Me.pnl_ConfigDetails.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_MainHeaderLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_MainHeaderRightStretch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_MainBanner.SuspendLayout()
        Me.pnl_About.SuspendLayout()
        Me.pnl_About2.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Reports.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_SubHeaderRightStretch2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_SubHeaderStretch2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_AddPartiallyIndexableFile
        '
        Me.txt_AddPartiallyIndexableFile.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AddPartiallyIndexableFile.Location = New System.Drawing.Point(574, 309)
        Me.txt_AddPartiallyIndexableFile.Name = "txt_AddPartiallyIndexableFile"
        Me.txt_AddPartiallyIndexableFile.Size = New System.Drawing.Size(106, 26)
        Me.txt_AddPartiallyIndexableFile.TabIndex = 37
        Me.txt_AddPartiallyIndexableFile.TabStop = False
        '
        'txt_AddFullyIndexableFile
        '
        Me.txt_AddFullyIndexableFile.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AddFullyIndexableFile.Location = New System.Drawing.Point(317, 309)
        Me.txt_AddFullyIndexableFile.Name = "txt_AddFullyIndexableFile"
        Me.txt_AddFullyIndexableFile.Size = New System.Drawing.Size(106, 26)
        Me.txt_AddFullyIndexableFile.TabIndex = 36
        Me.txt_AddFullyIndexableFile.TabStop = False
        '
        'btn_AddPartiallyIndexableFile
        '
        Me.btn_AddPartiallyIndexableFile.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_AddPartiallyIndexableFile.Location = New System.Drawing.Point(683, 306)
        Me.btn_AddPartiallyIndexableFile.Name = "btn_AddPartiallyIndexableFile"
        Me.btn_AddPartiallyIndexableFile.Size = New System.Drawing.Size(55, 30)
        Me.btn_AddPartiallyIndexableFile.TabIndex = 35
        Me.btn_AddPartiallyIndexableFile.TabStop = False
        Me.btn_AddPartiallyIndexableFile.Text = "Add"
        Me.btn_AddPartiallyIndexableFile.UseVisualStyleBackColor = True
        '
        'btn_AddFullyIndexableFile
        '
        Me.btn_AddFullyIndexableFile.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_AddFullyIndexableFile.Location = New System.Drawing.Point(426, 306)
        Me.btn_AddFullyIndexableFile.Name = "btn_AddFullyIndexableFile"
        Me.btn_AddFullyIndexableFile.Size = New System.Drawing.Size(55, 30)
        Me.btn_AddFullyIndexableFile.TabIndex = 34
        Me.btn_AddFullyIndexableFile.TabStop = False
        Me.btn_AddFullyIndexableFile.Text = "Add"
        Me.btn_AddFullyIndexableFile.UseVisualStyleBackColor = True
        '
        'btn_RemovePartiallyIndexableFile
        '
        Me.btn_RemovePartiallyIndexableFile.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_RemovePartiallyIndexableFile.Location = New System.Drawing.Point(571, 272)
        Me.btn_RemovePartiallyIndexableFile.Name = "btn_RemovePartiallyIndexableFile"
        Me.btn_RemovePartiallyIndexableFile.Size = New System.Drawing.Size(167, 30)
        Me.btn_RemovePartiallyIndexableFile.TabIndex = 33
        Me.btn_RemovePartiallyIndexableFile.TabStop = False
        Me.btn_RemovePartiallyIndexableFile.Text = "Remove File Type"
        Me.btn_RemovePartiallyIndexableFile.UseVisualStyleBackColor = True
        '
        'Btn_RemoveFullyIndexableFile
        '
        Me.Btn_RemoveFullyIndexableFile.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_RemoveFullyIndexableFile.Location = New System.Drawing.Point(314, 272)
        Me.Btn_RemoveFullyIndexableFile.Name = "Btn_RemoveFullyIndexableFile"
        Me.Btn_RemoveFullyIndexableFile.Size = New System.Drawing.Size(167, 30)
        Me.Btn_RemoveFullyIndexableFile.TabIndex = 32
        Me.Btn_RemoveFullyIndexableFile.TabStop = False
        Me.Btn_RemoveFullyIndexableFile.Text = "Remove File Type"
        Me.Btn_RemoveFullyIndexableFile.UseVisualStyleBackColor = True
        '
        'txt_AddBlockedFile
        '
        Me.txt_AddBlockedFile.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AddBlockedFile.Location = New System.Drawing.Point(56, 309)
        Me.txt_AddBlockedFile.Name = "txt_AddBlockedFile"
        Me.txt_AddBlockedFile.Size = New System.Drawing.Size(106, 26)
        Me.txt_AddBlockedFile.TabIndex = 31
        Me.txt_AddBlockedFile.TabStop = False
        '
        'btn_RemoveBlockedFile
        '
        Me.btn_RemoveBlockedFile.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_RemoveBlockedFile.Location = New System.Drawing.Point(53, 272)
        Me.btn_RemoveBlockedFile.Name = "btn_RemoveBlockedFile"
        Me.btn_RemoveBlockedFile.Size = New System.Drawing.Size(167, 30)
        Me.btn_RemoveBlockedFile.TabIndex = 30
        Me.btn_RemoveBlockedFile.TabStop = False
        Me.btn_RemoveBlockedFile.Text = "Remove File Type"
        Me.btn_RemoveBlockedFile.UseVisualStyleBackColor = True
        '
        'btn_AddBlockedFile
        '
        Me.btn_AddBlockedFile.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_AddBlockedFile.Location = New System.Drawing.Point(165, 306)
        Me.btn_AddBlockedFile.Name = "btn_AddBlockedFile"
        Me.btn_AddBlockedFile.Size = New System.Drawing.Size(55, 30)
        Me.btn_AddBlockedFile.TabIndex = 29
        Me.btn_AddBlockedFile.TabStop = False
        Me.btn_AddBlockedFile.Text = "Add"
        Me.btn_AddBlockedFile.UseVisualStyleBackColor = True
        '
        'lst_BlockedFileTypes
        '
        Me.lst_BlockedFileTypes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_BlockedFileTypes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_BlockedFileTypes.FormattingEnabled = True
        Me.lst_BlockedFileTypes.ItemHeight = 18
        Me.lst_BlockedFileTypes.Items.AddRange(New Object() {".ade", ".adp", ".app", ".asa", ".ashx", ".asmx", ".asp", ".bas", ".bat", ".cdx", ".cer", ".chm", ".class", ".cmd", ".com", ".config", ".cpl", ".crt", ".csh", ".dll", ".exe", ".fxp", ".hlp", ".hta", ".htr", ".htw", ".ida", ".idc", ".idq", ".ins", ".isp", ".its", ".jse", ".ksh", ".lnk", ".mad", ".maf", ".mag", ".mam", ".maq", ".mar", ".mas", ".mat", ".mau", ".mav", ".maw", ".mda", ".mdb", ".mde", ".mdt", ".mdw", ".mdz", ".msc", ".msh", ".msh1", ".msh1xml", ".msh2", ".msh2xml", ".mshxml", ".msi", ".msp", ".mst", ".ops", ".pcd", ".pif", ".prf", ".prg", ".printer", ".pst", ".reg", ".rem", ".scf", ".scr", ".sct", ".shb", ".shs", ".shtm", ".shtml", ".soap", ".stm", ".url", ".vb", ".vbe", ".vbs", ".ws", ".wsc", ".wsf", ".wsh"})
        Me.lst_BlockedFileTypes.Location = New System.Drawing.Point(21, 44)
        Me.lst_BlockedFileTypes.Name = "lst_BlockedFileTypes"
        Me.lst_BlockedFileTypes.Size = New System.Drawing.Size(238, 180)
        Me.lst_BlockedFileTypes.Sorted = True
        Me.lst_BlockedFileTypes.TabIndex = 5
        '
        'lst_FullyIndexableFileTypes
        '
        Me.lst_FullyIndexableFileTypes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_FullyIndexableFileTypes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_FullyIndexableFileTypes.FormattingEnabled = True
        Me.lst_FullyIndexableFileTypes.ItemHeight = 18
        Me.lst_FullyIndexableFileTypes.Items.AddRange(New Object() {".doc", ".docx", ".dot", ".dotx", ".htm", ".html", ".pdf", ".rtf", ".txt", ".xls", ".xlsx", ".xml"})
        Me.lst_FullyIndexableFileTypes.Location = New System.Drawing.Point(278, 44)
        Me.lst_FullyIndexableFileTypes.Name = "lst_FullyIndexableFileTypes"
        Me.lst_FullyIndexableFileTypes.Size = New System.Drawing.Size(242, 180)
        Me.lst_FullyIndexableFileTypes.Sorted = True
        Me.lst_FullyIndexableFileTypes.TabIndex = 8
        '
        'lst_PartiallyIndexableFileTypes
        '
        Me.lst_PartiallyIndexableFileTypes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_PartiallyIndexableFileTypes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_PartiallyIndexableFileTypes.FormattingEnabled = True
        Me.lst_PartiallyIndexableFileTypes.ItemHeight = 18
        Me.lst_PartiallyIndexableFileTypes.Items.AddRange(New Object() {".mht", ".ppt", ".pptx", ".vsd"})
        Me.lst_PartiallyIndexableFileTypes.Location = New System.Drawing.Point(537, 44)
        Me.lst_PartiallyIndexableFileTypes.Name = "lst_PartiallyIndexableFileTypes"
        Me.lst_PartiallyIndexableFileTypes.Size = New System.Drawing.Size(241, 180)
        Me.lst_PartiallyIndexableFileTypes.Sorted = True
        Me.lst_PartiallyIndexableFileTypes.TabIndex = 10
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'FolderBrowser
        '
        Me.FolderBrowser.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.FolderBrowser.ShowNewFolderButton = False
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label58.Location = New System.Drawing.Point(12, 94)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(346, 16)
        Me.Label58.TabIndex = 106
        Me.Label58.Text = "Select the local or remote drive (or folder) to analyze:"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_EnterDriveOrFolder
        '
        Me.txt_EnterDriveOrFolder.AcceptsReturn = True
        Me.txt_EnterDriveOrFolder.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txt_EnterDriveOrFolder.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystemDirectories
        Me.txt_EnterDriveOrFolder.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_EnterDriveOrFolder.ForeColor = System.Drawing.Color.Black
        Me.txt_EnterDriveOrFolder.Location = New System.Drawing.Point(69, 114)
        Me.txt_EnterDriveOrFolder.Name = "txt_EnterDriveOrFolder"
        Me.txt_EnterDriveOrFolder.Size = New System.Drawing.Size(648, 24)
        Me.txt_EnterDriveOrFolder.TabIndex = 1
        '
        'txt_det_pct_Texts
        '
        Me.txt_det_pct_Texts.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_Texts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_Texts.CausesValidation = False
        Me.txt_det_pct_Texts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_Texts.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_Texts.Location = New System.Drawing.Point(764, 513)
        Me.txt_det_pct_Texts.Name = "txt_det_pct_Texts"
        Me.txt_det_pct_Texts.ReadOnly = True
        Me.txt_det_pct_Texts.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_Texts.TabIndex = 164
        Me.txt_det_pct_Texts.TabStop = False
        Me.txt_det_pct_Texts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_Texts
        '
        Me.txt_det_avg_Texts.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_Texts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_Texts.CausesValidation = False
        Me.txt_det_avg_Texts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_Texts.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_Texts.Location = New System.Drawing.Point(652, 513)
        Me.txt_det_avg_Texts.Name = "txt_det_avg_Texts"
        Me.txt_det_avg_Texts.ReadOnly = True
        Me.txt_det_avg_Texts.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_Texts.TabIndex = 163
        Me.txt_det_avg_Texts.TabStop = False
        Me.txt_det_avg_Texts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_Texts
        '
        Me.txt_det_siz_Texts.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_Texts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_Texts.CausesValidation = False
        Me.txt_det_siz_Texts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_Texts.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_Texts.Location = New System.Drawing.Point(535, 513)
        Me.txt_det_siz_Texts.Name = "txt_det_siz_Texts"
        Me.txt_det_siz_Texts.ReadOnly = True
        Me.txt_det_siz_Texts.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_Texts.TabIndex = 162
        Me.txt_det_siz_Texts.TabStop = False
        Me.txt_det_siz_Texts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_Texts
        '
        Me.txt_det_cnt_Texts.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_Texts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_Texts.CausesValidation = False
        Me.txt_det_cnt_Texts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_Texts.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_Texts.Location = New System.Drawing.Point(421, 513)
        Me.txt_det_cnt_Texts.Name = "txt_det_cnt_Texts"
        Me.txt_det_cnt_Texts.ReadOnly = True
        Me.txt_det_cnt_Texts.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_Texts.TabIndex = 161
        Me.txt_det_cnt_Texts.TabStop = False
        Me.txt_det_cnt_Texts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(190, 513)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(176, 15)
        Me.Label56.TabIndex = 160
        Me.Label56.Text = "Text Files (*.txt, *.rtf, *.csv, *.log)"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_det_pct_Drawings
        '
        Me.txt_det_pct_Drawings.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_Drawings.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_Drawings.CausesValidation = False
        Me.txt_det_pct_Drawings.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_Drawings.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_Drawings.Location = New System.Drawing.Point(764, 493)
        Me.txt_det_pct_Drawings.Name = "txt_det_pct_Drawings"
        Me.txt_det_pct_Drawings.ReadOnly = True
        Me.txt_det_pct_Drawings.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_Drawings.TabIndex = 159
        Me.txt_det_pct_Drawings.TabStop = False
        Me.txt_det_pct_Drawings.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_Drawings
        '
        Me.txt_det_avg_Drawings.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_Drawings.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_Drawings.CausesValidation = False
        Me.txt_det_avg_Drawings.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_Drawings.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_Drawings.Location = New System.Drawing.Point(652, 493)
        Me.txt_det_avg_Drawings.Name = "txt_det_avg_Drawings"
        Me.txt_det_avg_Drawings.ReadOnly = True
        Me.txt_det_avg_Drawings.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_Drawings.TabIndex = 158
        Me.txt_det_avg_Drawings.TabStop = False
        Me.txt_det_avg_Drawings.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_Drawings
        '
        Me.txt_det_siz_Drawings.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_Drawings.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_Drawings.CausesValidation = False
        Me.txt_det_siz_Drawings.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_Drawings.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_Drawings.Location = New System.Drawing.Point(535, 493)
        Me.txt_det_siz_Drawings.Name = "txt_det_siz_Drawings"
        Me.txt_det_siz_Drawings.ReadOnly = True
        Me.txt_det_siz_Drawings.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_Drawings.TabIndex = 157
        Me.txt_det_siz_Drawings.TabStop = False
        Me.txt_det_siz_Drawings.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_Drawings
        '
        Me.txt_det_cnt_Drawings.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_Drawings.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_Drawings.CausesValidation = False
        Me.txt_det_cnt_Drawings.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_Drawings.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_Drawings.Location = New System.Drawing.Point(421, 493)
        Me.txt_det_cnt_Drawings.Name = "txt_det_cnt_Drawings"
        Me.txt_det_cnt_Drawings.ReadOnly = True
        Me.txt_det_cnt_Drawings.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_Drawings.TabIndex = 156
        Me.txt_det_cnt_Drawings.TabStop = False
        Me.txt_det_cnt_Drawings.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(138, 493)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(228, 15)
        Me.Label55.TabIndex = 155
        Me.Label55.Text = "Drawing Files (*.psd, *.psp, *.dwg, *.vsd)"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_det_pct_MDBs
        '
        Me.txt_det_pct_MDBs.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_MDBs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_MDBs.CausesValidation = False
        Me.txt_det_pct_MDBs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_MDBs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_MDBs.Location = New System.Drawing.Point(764, 473)
        Me.txt_det_pct_MDBs.Name = "txt_det_pct_MDBs"
        Me.txt_det_pct_MDBs.ReadOnly = True
        Me.txt_det_pct_MDBs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_MDBs.TabIndex = 154
        Me.txt_det_pct_MDBs.TabStop = False
        Me.txt_det_pct_MDBs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_MDBs
        '
        Me.txt_det_avg_MDBs.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_MDBs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_MDBs.CausesValidation = False
        Me.txt_det_avg_MDBs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_MDBs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_MDBs.Location = New System.Drawing.Point(652, 473)
        Me.txt_det_avg_MDBs.Name = "txt_det_avg_MDBs"
        Me.txt_det_avg_MDBs.ReadOnly = True
        Me.txt_det_avg_MDBs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_MDBs.TabIndex = 153
        Me.txt_det_avg_MDBs.TabStop = False
        Me.txt_det_avg_MDBs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_MDBs
        '
        Me.txt_det_siz_MDBs.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_MDBs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_MDBs.CausesValidation = False
        Me.txt_det_siz_MDBs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_MDBs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_MDBs.Location = New System.Drawing.Point(535, 473)
        Me.txt_det_siz_MDBs.Name = "txt_det_siz_MDBs"
        Me.txt_det_siz_MDBs.ReadOnly = True
        Me.txt_det_siz_MDBs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_MDBs.TabIndex = 152
        Me.txt_det_siz_MDBs.TabStop = False
        Me.txt_det_siz_MDBs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_MDBs
        '
        Me.txt_det_cnt_MDBs.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_MDBs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_MDBs.CausesValidation = False
        Me.txt_det_cnt_MDBs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_MDBs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_MDBs.Location = New System.Drawing.Point(421, 473)
        Me.txt_det_cnt_MDBs.Name = "txt_det_cnt_MDBs"
        Me.txt_det_cnt_MDBs.ReadOnly = True
        Me.txt_det_cnt_MDBs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_MDBs.TabIndex = 151
        Me.txt_det_cnt_MDBs.TabStop = False
        Me.txt_det_cnt_MDBs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(193, 473)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(173, 15)
        Me.Label54.TabIndex = 150
        Me.Label54.Text = "Microsoft Access Files (*.mdb)"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_det_pct_EXEs
        '
        Me.txt_det_pct_EXEs.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_EXEs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_EXEs.CausesValidation = False
        Me.txt_det_pct_EXEs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_EXEs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_EXEs.Location = New System.Drawing.Point(764, 383)
        Me.txt_det_pct_EXEs.Name = "txt_det_pct_EXEs"
        Me.txt_det_pct_EXEs.ReadOnly = True
        Me.txt_det_pct_EXEs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_EXEs.TabIndex = 148
        Me.txt_det_pct_EXEs.TabStop = False
        Me.txt_det_pct_EXEs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_pct_SysFiles
        '
        Me.txt_det_pct_SysFiles.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_SysFiles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_SysFiles.CausesValidation = False
        Me.txt_det_pct_SysFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_SysFiles.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_SysFiles.Location = New System.Drawing.Point(764, 403)
        Me.txt_det_pct_SysFiles.Name = "txt_det_pct_SysFiles"
        Me.txt_det_pct_SysFiles.ReadOnly = True
        Me.txt_det_pct_SysFiles.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_SysFiles.TabIndex = 147
        Me.txt_det_pct_SysFiles.TabStop = False
        Me.txt_det_pct_SysFiles.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_pct_XMLs
        '
        Me.txt_det_pct_XMLs.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_XMLs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_XMLs.CausesValidation = False
        Me.txt_det_pct_XMLs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_XMLs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_XMLs.Location = New System.Drawing.Point(764, 453)
        Me.txt_det_pct_XMLs.Name = "txt_det_pct_XMLs"
        Me.txt_det_pct_XMLs.ReadOnly = True
        Me.txt_det_pct_XMLs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_XMLs.TabIndex = 146
        Me.txt_det_pct_XMLs.TabStop = False
        Me.txt_det_pct_XMLs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_pct_Videos
        '
        Me.txt_det_pct_Videos.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_Videos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_Videos.CausesValidation = False
        Me.txt_det_pct_Videos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_Videos.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_Videos.Location = New System.Drawing.Point(764, 333)
        Me.txt_det_pct_Videos.Name = "txt_det_pct_Videos"
        Me.txt_det_pct_Videos.ReadOnly = True
        Me.txt_det_pct_Videos.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_Videos.TabIndex = 145
        Me.txt_det_pct_Videos.TabStop = False
        Me.txt_det_pct_Videos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_pct_Audios
        '
        Me.txt_det_pct_Audios.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_Audios.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_Audios.CausesValidation = False
        Me.txt_det_pct_Audios.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_Audios.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_Audios.Location = New System.Drawing.Point(764, 313)
        Me.txt_det_pct_Audios.Name = "txt_det_pct_Audios"
        Me.txt_det_pct_Audios.ReadOnly = True
        Me.txt_det_pct_Audios.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_Audios.TabIndex = 144
        Me.txt_det_pct_Audios.TabStop = False
        Me.txt_det_pct_Audios.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_pct_Images
        '
        Me.txt_det_pct_Images.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_Images.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_Images.CausesValidation = False
        Me.txt_det_pct_Images.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_Images.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_Images.Location = New System.Drawing.Point(764, 294)
        Me.txt_det_pct_Images.Name = "txt_det_pct_Images"
        Me.txt_det_pct_Images.ReadOnly = True
        Me.txt_det_pct_Images.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_Images.TabIndex = 143
        Me.txt_det_pct_Images.TabStop = False
        Me.txt_det_pct_Images.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_pct_VHDs
        '
        Me.txt_det_pct_VHDs.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_VHDs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_VHDs.CausesValidation = False
        Me.txt_det_pct_VHDs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_VHDs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_VHDs.Location = New System.Drawing.Point(764, 243)
        Me.txt_det_pct_VHDs.Name = "txt_det_pct_VHDs"
        Me.txt_det_pct_VHDs.ReadOnly = True
        Me.txt_det_pct_VHDs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_VHDs.TabIndex = 142
        Me.txt_det_pct_VHDs.TabStop = False
        Me.txt_det_pct_VHDs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_pct_ISOs
        '
        Me.txt_det_pct_ISOs.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_ISOs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_ISOs.CausesValidation = False
        Me.txt_det_pct_ISOs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_ISOs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_ISOs.Location = New System.Drawing.Point(764, 223)
        Me.txt_det_pct_ISOs.Name = "txt_det_pct_ISOs"
        Me.txt_det_pct_ISOs.ReadOnly = True
        Me.txt_det_pct_ISOs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_ISOs.TabIndex = 141
        Me.txt_det_pct_ISOs.TabStop = False
        Me.txt_det_pct_ISOs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_pct_CABs
        '
        Me.txt_det_pct_CABs.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_CABs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_CABs.CausesValidation = False
        Me.txt_det_pct_CABs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_CABs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_CABs.Location = New System.Drawing.Point(764, 203)
        Me.txt_det_pct_CABs.Name = "txt_det_pct_CABs"
        Me.txt_det_pct_CABs.ReadOnly = True
        Me.txt_det_pct_CABs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_CABs.TabIndex = 140
        Me.txt_det_pct_CABs.TabStop = False
        Me.txt_det_pct_CABs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_pct_ZIPs
        '
        Me.txt_det_pct_ZIPs.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_ZIPs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_ZIPs.CausesValidation = False
        Me.txt_det_pct_ZIPs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_ZIPs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_ZIPs.Location = New System.Drawing.Point(764, 183)
        Me.txt_det_pct_ZIPs.Name = "txt_det_pct_ZIPs"
        Me.txt_det_pct_ZIPs.ReadOnly = True
        Me.txt_det_pct_ZIPs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_ZIPs.TabIndex = 139
        Me.txt_det_pct_ZIPs.TabStop = False
        Me.txt_det_pct_ZIPs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_pct_PDFs
        '
        Me.txt_det_pct_PDFs.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_PDFs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_PDFs.CausesValidation = False
        Me.txt_det_pct_PDFs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_PDFs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_PDFs.Location = New System.Drawing.Point(764, 131)
        Me.txt_det_pct_PDFs.Name = "txt_det_pct_PDFs"
        Me.txt_det_pct_PDFs.ReadOnly = True
        Me.txt_det_pct_PDFs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_PDFs.TabIndex = 138
        Me.txt_det_pct_PDFs.TabStop = False
        Me.txt_det_pct_PDFs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_pct_PPTs
        '
        Me.txt_det_pct_PPTs.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_PPTs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_PPTs.CausesValidation = False
        Me.txt_det_pct_PPTs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_PPTs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_PPTs.Location = New System.Drawing.Point(764, 111)
        Me.txt_det_pct_PPTs.Name = "txt_det_pct_PPTs"
        Me.txt_det_pct_PPTs.ReadOnly = True
        Me.txt_det_pct_PPTs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_PPTs.TabIndex = 137
        Me.txt_det_pct_PPTs.TabStop = False
        Me.txt_det_pct_PPTs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_pct_Excel
        '
        Me.txt_det_pct_Excel.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_Excel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_Excel.CausesValidation = False
        Me.txt_det_pct_Excel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_Excel.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_Excel.Location = New System.Drawing.Point(764, 91)
        Me.txt_det_pct_Excel.Name = "txt_det_pct_Excel"
        Me.txt_det_pct_Excel.ReadOnly = True
        Me.txt_det_pct_Excel.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_Excel.TabIndex = 136
        Me.txt_det_pct_Excel.TabStop = False
        Me.txt_det_pct_Excel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_pct_WordDocs
        '
        Me.txt_det_pct_WordDocs.BackColor = System.Drawing.Color.White
        Me.txt_det_pct_WordDocs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_pct_WordDocs.CausesValidation = False
        Me.txt_det_pct_WordDocs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_pct_WordDocs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_pct_WordDocs.Location = New System.Drawing.Point(764, 71)
        Me.txt_det_pct_WordDocs.Name = "txt_det_pct_WordDocs"
        Me.txt_det_pct_WordDocs.ReadOnly = True
        Me.txt_det_pct_WordDocs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_pct_WordDocs.TabIndex = 135
        Me.txt_det_pct_WordDocs.TabStop = False
        Me.txt_det_pct_WordDocs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_XMLs
        '
        Me.txt_det_avg_XMLs.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_XMLs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_XMLs.CausesValidation = False
        Me.txt_det_avg_XMLs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_XMLs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_XMLs.Location = New System.Drawing.Point(652, 453)
        Me.txt_det_avg_XMLs.Name = "txt_det_avg_XMLs"
        Me.txt_det_avg_XMLs.ReadOnly = True
        Me.txt_det_avg_XMLs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_XMLs.TabIndex = 134
        Me.txt_det_avg_XMLs.TabStop = False
        Me.txt_det_avg_XMLs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_SysFiles
        '
        Me.txt_det_avg_SysFiles.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_SysFiles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_SysFiles.CausesValidation = False
        Me.txt_det_avg_SysFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_SysFiles.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_SysFiles.Location = New System.Drawing.Point(652, 403)
        Me.txt_det_avg_SysFiles.Name = "txt_det_avg_SysFiles"
        Me.txt_det_avg_SysFiles.ReadOnly = True
        Me.txt_det_avg_SysFiles.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_SysFiles.TabIndex = 133
        Me.txt_det_avg_SysFiles.TabStop = False
        Me.txt_det_avg_SysFiles.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_EXEs
        '
        Me.txt_det_avg_EXEs.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_EXEs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_EXEs.CausesValidation = False
        Me.txt_det_avg_EXEs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_EXEs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_EXEs.Location = New System.Drawing.Point(652, 383)
        Me.txt_det_avg_EXEs.Name = "txt_det_avg_EXEs"
        Me.txt_det_avg_EXEs.ReadOnly = True
        Me.txt_det_avg_EXEs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_EXEs.TabIndex = 132
        Me.txt_det_avg_EXEs.TabStop = False
        Me.txt_det_avg_EXEs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_Videos
        '
        Me.txt_det_avg_Videos.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_Videos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_Videos.CausesValidation = False
        Me.txt_det_avg_Videos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_Videos.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_Videos.Location = New System.Drawing.Point(652, 333)
        Me.txt_det_avg_Videos.Name = "txt_det_avg_Videos"
        Me.txt_det_avg_Videos.ReadOnly = True
        Me.txt_det_avg_Videos.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_Videos.TabIndex = 131
        Me.txt_det_avg_Videos.TabStop = False
        Me.txt_det_avg_Videos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_Audios
        '
        Me.txt_det_avg_Audios.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_Audios.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_Audios.CausesValidation = False
        Me.txt_det_avg_Audios.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_Audios.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_Audios.Location = New System.Drawing.Point(652, 313)
        Me.txt_det_avg_Audios.Name = "txt_det_avg_Audios"
        Me.txt_det_avg_Audios.ReadOnly = True
        Me.txt_det_avg_Audios.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_Audios.TabIndex = 130
        Me.txt_det_avg_Audios.TabStop = False
        Me.txt_det_avg_Audios.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_Images
        '
        Me.txt_det_avg_Images.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_Images.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_Images.CausesValidation = False
        Me.txt_det_avg_Images.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_Images.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_Images.Location = New System.Drawing.Point(652, 293)
        Me.txt_det_avg_Images.Name = "txt_det_avg_Images"
        Me.txt_det_avg_Images.ReadOnly = True
        Me.txt_det_avg_Images.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_Images.TabIndex = 129
        Me.txt_det_avg_Images.TabStop = False
        Me.txt_det_avg_Images.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_VHDs
        '
        Me.txt_det_avg_VHDs.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_VHDs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_VHDs.CausesValidation = False
        Me.txt_det_avg_VHDs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_VHDs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_VHDs.Location = New System.Drawing.Point(652, 243)
        Me.txt_det_avg_VHDs.Name = "txt_det_avg_VHDs"
        Me.txt_det_avg_VHDs.ReadOnly = True
        Me.txt_det_avg_VHDs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_VHDs.TabIndex = 128
        Me.txt_det_avg_VHDs.TabStop = False
        Me.txt_det_avg_VHDs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_ISOs
        '
        Me.txt_det_avg_ISOs.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_ISOs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_ISOs.CausesValidation = False
        Me.txt_det_avg_ISOs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_ISOs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_ISOs.Location = New System.Drawing.Point(652, 223)
        Me.txt_det_avg_ISOs.Name = "txt_det_avg_ISOs"
        Me.txt_det_avg_ISOs.ReadOnly = True
        Me.txt_det_avg_ISOs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_ISOs.TabIndex = 127
        Me.txt_det_avg_ISOs.TabStop = False
        Me.txt_det_avg_ISOs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_CABs
        '
        Me.txt_det_avg_CABs.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_CABs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_CABs.CausesValidation = False
        Me.txt_det_avg_CABs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_CABs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_CABs.Location = New System.Drawing.Point(652, 203)
        Me.txt_det_avg_CABs.Name = "txt_det_avg_CABs"
        Me.txt_det_avg_CABs.ReadOnly = True
        Me.txt_det_avg_CABs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_CABs.TabIndex = 126
        Me.txt_det_avg_CABs.TabStop = False
        Me.txt_det_avg_CABs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_ZIPs
        '
        Me.txt_det_avg_ZIPs.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_ZIPs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_ZIPs.CausesValidation = False
        Me.txt_det_avg_ZIPs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_ZIPs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_ZIPs.Location = New System.Drawing.Point(652, 183)
        Me.txt_det_avg_ZIPs.Name = "txt_det_avg_ZIPs"
        Me.txt_det_avg_ZIPs.ReadOnly = True
        Me.txt_det_avg_ZIPs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_ZIPs.TabIndex = 125
        Me.txt_det_avg_ZIPs.TabStop = False
        Me.txt_det_avg_ZIPs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_Excel
        '
        Me.txt_det_avg_Excel.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_Excel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_Excel.CausesValidation = False
        Me.txt_det_avg_Excel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_Excel.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_Excel.Location = New System.Drawing.Point(652, 91)
        Me.txt_det_avg_Excel.Name = "txt_det_avg_Excel"
        Me.txt_det_avg_Excel.ReadOnly = True
        Me.txt_det_avg_Excel.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_Excel.TabIndex = 124
        Me.txt_det_avg_Excel.TabStop = False
        Me.txt_det_avg_Excel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_PPTs
        '
        Me.txt_det_avg_PPTs.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_PPTs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_PPTs.CausesValidation = False
        Me.txt_det_avg_PPTs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_PPTs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_PPTs.Location = New System.Drawing.Point(652, 111)
        Me.txt_det_avg_PPTs.Name = "txt_det_avg_PPTs"
        Me.txt_det_avg_PPTs.ReadOnly = True
        Me.txt_det_avg_PPTs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_PPTs.TabIndex = 123
        Me.txt_det_avg_PPTs.TabStop = False
        Me.txt_det_avg_PPTs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_PDFs
        '
        Me.txt_det_avg_PDFs.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_PDFs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_PDFs.CausesValidation = False
        Me.txt_det_avg_PDFs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_PDFs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_PDFs.Location = New System.Drawing.Point(652, 131)
        Me.txt_det_avg_PDFs.Name = "txt_det_avg_PDFs"
        Me.txt_det_avg_PDFs.ReadOnly = True
        Me.txt_det_avg_PDFs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_PDFs.TabIndex = 122
        Me.txt_det_avg_PDFs.TabStop = False
        Me.txt_det_avg_PDFs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_avg_WordDocs
        '
        Me.txt_det_avg_WordDocs.BackColor = System.Drawing.Color.White
        Me.txt_det_avg_WordDocs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_avg_WordDocs.CausesValidation = False
        Me.txt_det_avg_WordDocs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_avg_WordDocs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_avg_WordDocs.Location = New System.Drawing.Point(652, 71)
        Me.txt_det_avg_WordDocs.Name = "txt_det_avg_WordDocs"
        Me.txt_det_avg_WordDocs.ReadOnly = True
        Me.txt_det_avg_WordDocs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_avg_WordDocs.TabIndex = 121
        Me.txt_det_avg_WordDocs.TabStop = False
        Me.txt_det_avg_WordDocs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_XMLs
        '
        Me.txt_det_siz_XMLs.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_XMLs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_XMLs.CausesValidation = False
        Me.txt_det_siz_XMLs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_XMLs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_XMLs.Location = New System.Drawing.Point(535, 453)
        Me.txt_det_siz_XMLs.Name = "txt_det_siz_XMLs"
        Me.txt_det_siz_XMLs.ReadOnly = True
        Me.txt_det_siz_XMLs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_XMLs.TabIndex = 120
        Me.txt_det_siz_XMLs.TabStop = False
        Me.txt_det_siz_XMLs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_SysFiles
        '
        Me.txt_det_siz_SysFiles.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_SysFiles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_SysFiles.CausesValidation = False
        Me.txt_det_siz_SysFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_SysFiles.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_SysFiles.Location = New System.Drawing.Point(535, 403)
        Me.txt_det_siz_SysFiles.Name = "txt_det_siz_SysFiles"
        Me.txt_det_siz_SysFiles.ReadOnly = True
        Me.txt_det_siz_SysFiles.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_SysFiles.TabIndex = 119
        Me.txt_det_siz_SysFiles.TabStop = False
        Me.txt_det_siz_SysFiles.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_EXEs
        '
        Me.txt_det_siz_EXEs.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_EXEs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_EXEs.CausesValidation = False
        Me.txt_det_siz_EXEs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_EXEs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_EXEs.Location = New System.Drawing.Point(535, 383)
        Me.txt_det_siz_EXEs.Name = "txt_det_siz_EXEs"
        Me.txt_det_siz_EXEs.ReadOnly = True
        Me.txt_det_siz_EXEs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_EXEs.TabIndex = 118
        Me.txt_det_siz_EXEs.TabStop = False
        Me.txt_det_siz_EXEs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_Videos
        '
        Me.txt_det_siz_Videos.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_Videos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_Videos.CausesValidation = False
        Me.txt_det_siz_Videos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_Videos.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_Videos.Location = New System.Drawing.Point(535, 333)
        Me.txt_det_siz_Videos.Name = "txt_det_siz_Videos"
        Me.txt_det_siz_Videos.ReadOnly = True
        Me.txt_det_siz_Videos.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_Videos.TabIndex = 117
        Me.txt_det_siz_Videos.TabStop = False
        Me.txt_det_siz_Videos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_Audios
        '
        Me.txt_det_siz_Audios.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_Audios.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_Audios.CausesValidation = False
        Me.txt_det_siz_Audios.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_Audios.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_Audios.Location = New System.Drawing.Point(535, 313)
        Me.txt_det_siz_Audios.Name = "txt_det_siz_Audios"
        Me.txt_det_siz_Audios.ReadOnly = True
        Me.txt_det_siz_Audios.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_Audios.TabIndex = 116
        Me.txt_det_siz_Audios.TabStop = False
        Me.txt_det_siz_Audios.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_Images
        '
        Me.txt_det_siz_Images.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_Images.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_Images.CausesValidation = False
        Me.txt_det_siz_Images.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_Images.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_Images.Location = New System.Drawing.Point(535, 293)
        Me.txt_det_siz_Images.Name = "txt_det_siz_Images"
        Me.txt_det_siz_Images.ReadOnly = True
        Me.txt_det_siz_Images.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_Images.TabIndex = 115
        Me.txt_det_siz_Images.TabStop = False
        Me.txt_det_siz_Images.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_VHDs
        '
        Me.txt_det_siz_VHDs.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_VHDs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_VHDs.CausesValidation = False
        Me.txt_det_siz_VHDs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_VHDs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_VHDs.Location = New System.Drawing.Point(535, 243)
        Me.txt_det_siz_VHDs.Name = "txt_det_siz_VHDs"
        Me.txt_det_siz_VHDs.ReadOnly = True
        Me.txt_det_siz_VHDs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_VHDs.TabIndex = 114
        Me.txt_det_siz_VHDs.TabStop = False
        Me.txt_det_siz_VHDs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_ISOs
        '
        Me.txt_det_siz_ISOs.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_ISOs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_ISOs.CausesValidation = False
        Me.txt_det_siz_ISOs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_ISOs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_ISOs.Location = New System.Drawing.Point(535, 223)
        Me.txt_det_siz_ISOs.Name = "txt_det_siz_ISOs"
        Me.txt_det_siz_ISOs.ReadOnly = True
        Me.txt_det_siz_ISOs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_ISOs.TabIndex = 113
        Me.txt_det_siz_ISOs.TabStop = False
        Me.txt_det_siz_ISOs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_CABs
        '
        Me.txt_det_siz_CABs.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_CABs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_CABs.CausesValidation = False
        Me.txt_det_siz_CABs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_CABs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_CABs.Location = New System.Drawing.Point(535, 203)
        Me.txt_det_siz_CABs.Name = "txt_det_siz_CABs"
        Me.txt_det_siz_CABs.ReadOnly = True
        Me.txt_det_siz_CABs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_CABs.TabIndex = 112
        Me.txt_det_siz_CABs.TabStop = False
        Me.txt_det_siz_CABs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_ZIPs
        '
        Me.txt_det_siz_ZIPs.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_ZIPs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_ZIPs.CausesValidation = False
        Me.txt_det_siz_ZIPs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_ZIPs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_ZIPs.Location = New System.Drawing.Point(535, 183)
        Me.txt_det_siz_ZIPs.Name = "txt_det_siz_ZIPs"
        Me.txt_det_siz_ZIPs.ReadOnly = True
        Me.txt_det_siz_ZIPs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_ZIPs.TabIndex = 111
        Me.txt_det_siz_ZIPs.TabStop = False
        Me.txt_det_siz_ZIPs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_Excel
        '
        Me.txt_det_siz_Excel.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_Excel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_Excel.CausesValidation = False
        Me.txt_det_siz_Excel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_Excel.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_Excel.Location = New System.Drawing.Point(535, 91)
        Me.txt_det_siz_Excel.Name = "txt_det_siz_Excel"
        Me.txt_det_siz_Excel.ReadOnly = True
        Me.txt_det_siz_Excel.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_Excel.TabIndex = 110
        Me.txt_det_siz_Excel.TabStop = False
        Me.txt_det_siz_Excel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_PPTs
        '
        Me.txt_det_siz_PPTs.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_PPTs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_PPTs.CausesValidation = False
        Me.txt_det_siz_PPTs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_PPTs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_PPTs.Location = New System.Drawing.Point(535, 111)
        Me.txt_det_siz_PPTs.Name = "txt_det_siz_PPTs"
        Me.txt_det_siz_PPTs.ReadOnly = True
        Me.txt_det_siz_PPTs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_PPTs.TabIndex = 109
        Me.txt_det_siz_PPTs.TabStop = False
        Me.txt_det_siz_PPTs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_PDFs
        '
        Me.txt_det_siz_PDFs.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_PDFs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_PDFs.CausesValidation = False
        Me.txt_det_siz_PDFs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_PDFs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_PDFs.Location = New System.Drawing.Point(535, 131)
        Me.txt_det_siz_PDFs.Name = "txt_det_siz_PDFs"
        Me.txt_det_siz_PDFs.ReadOnly = True
        Me.txt_det_siz_PDFs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_PDFs.TabIndex = 108
        Me.txt_det_siz_PDFs.TabStop = False
        Me.txt_det_siz_PDFs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_siz_WordDocs
        '
        Me.txt_det_siz_WordDocs.BackColor = System.Drawing.Color.White
        Me.txt_det_siz_WordDocs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_siz_WordDocs.CausesValidation = False
        Me.txt_det_siz_WordDocs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_siz_WordDocs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_siz_WordDocs.Location = New System.Drawing.Point(535, 71)
        Me.txt_det_siz_WordDocs.Name = "txt_det_siz_WordDocs"
        Me.txt_det_siz_WordDocs.ReadOnly = True
        Me.txt_det_siz_WordDocs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_siz_WordDocs.TabIndex = 107
        Me.txt_det_siz_WordDocs.TabStop = False
        Me.txt_det_siz_WordDocs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_EXEs
        '
        Me.txt_det_cnt_EXEs.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_EXEs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_EXEs.CausesValidation = False
        Me.txt_det_cnt_EXEs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_EXEs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_EXEs.Location = New System.Drawing.Point(421, 383)
        Me.txt_det_cnt_EXEs.Name = "txt_det_cnt_EXEs"
        Me.txt_det_cnt_EXEs.ReadOnly = True
        Me.txt_det_cnt_EXEs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_EXEs.TabIndex = 106
        Me.txt_det_cnt_EXEs.TabStop = False
        Me.txt_det_cnt_EXEs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_SysFiles
        '
        Me.txt_det_cnt_SysFiles.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_SysFiles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_SysFiles.CausesValidation = False
        Me.txt_det_cnt_SysFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_SysFiles.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_SysFiles.Location = New System.Drawing.Point(421, 403)
        Me.txt_det_cnt_SysFiles.Name = "txt_det_cnt_SysFiles"
        Me.txt_det_cnt_SysFiles.ReadOnly = True
        Me.txt_det_cnt_SysFiles.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_SysFiles.TabIndex = 105
        Me.txt_det_cnt_SysFiles.TabStop = False
        Me.txt_det_cnt_SysFiles.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_XMLs
        '
        Me.txt_det_cnt_XMLs.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_XMLs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_XMLs.CausesValidation = False
        Me.txt_det_cnt_XMLs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_XMLs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_XMLs.Location = New System.Drawing.Point(421, 453)
        Me.txt_det_cnt_XMLs.Name = "txt_det_cnt_XMLs"
        Me.txt_det_cnt_XMLs.ReadOnly = True
        Me.txt_det_cnt_XMLs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_XMLs.TabIndex = 104
        Me.txt_det_cnt_XMLs.TabStop = False
        Me.txt_det_cnt_XMLs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_Images
        '
        Me.txt_det_cnt_Images.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_Images.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_Images.CausesValidation = False
        Me.txt_det_cnt_Images.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_Images.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_Images.Location = New System.Drawing.Point(421, 293)
        Me.txt_det_cnt_Images.Name = "txt_det_cnt_Images"
        Me.txt_det_cnt_Images.ReadOnly = True
        Me.txt_det_cnt_Images.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_Images.TabIndex = 103
        Me.txt_det_cnt_Images.TabStop = False
        Me.txt_det_cnt_Images.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_Audios
        '
        Me.txt_det_cnt_Audios.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_Audios.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_Audios.CausesValidation = False
        Me.txt_det_cnt_Audios.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_Audios.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_Audios.Location = New System.Drawing.Point(421, 313)
        Me.txt_det_cnt_Audios.Name = "txt_det_cnt_Audios"
        Me.txt_det_cnt_Audios.ReadOnly = True
        Me.txt_det_cnt_Audios.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_Audios.TabIndex = 102
        Me.txt_det_cnt_Audios.TabStop = False
        Me.txt_det_cnt_Audios.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_Videos
        '
        Me.txt_det_cnt_Videos.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_Videos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_Videos.CausesValidation = False
        Me.txt_det_cnt_Videos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_Videos.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_Videos.Location = New System.Drawing.Point(421, 333)
        Me.txt_det_cnt_Videos.Name = "txt_det_cnt_Videos"
        Me.txt_det_cnt_Videos.ReadOnly = True
        Me.txt_det_cnt_Videos.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_Videos.TabIndex = 101
        Me.txt_det_cnt_Videos.TabStop = False
        Me.txt_det_cnt_Videos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_ZIPs
        '
        Me.txt_det_cnt_ZIPs.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_ZIPs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_ZIPs.CausesValidation = False
        Me.txt_det_cnt_ZIPs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_ZIPs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_ZIPs.Location = New System.Drawing.Point(421, 183)
        Me.txt_det_cnt_ZIPs.Name = "txt_det_cnt_ZIPs"
        Me.txt_det_cnt_ZIPs.ReadOnly = True
        Me.txt_det_cnt_ZIPs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_ZIPs.TabIndex = 100
        Me.txt_det_cnt_ZIPs.TabStop = False
        Me.txt_det_cnt_ZIPs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_CABs
        '
        Me.txt_det_cnt_CABs.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_CABs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_CABs.CausesValidation = False
        Me.txt_det_cnt_CABs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_CABs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_CABs.Location = New System.Drawing.Point(421, 203)
        Me.txt_det_cnt_CABs.Name = "txt_det_cnt_CABs"
        Me.txt_det_cnt_CABs.ReadOnly = True
        Me.txt_det_cnt_CABs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_CABs.TabIndex = 99
        Me.txt_det_cnt_CABs.TabStop = False
        Me.txt_det_cnt_CABs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_ISOs
        '
        Me.txt_det_cnt_ISOs.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_ISOs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_ISOs.CausesValidation = False
        Me.txt_det_cnt_ISOs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_ISOs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_ISOs.Location = New System.Drawing.Point(421, 223)
        Me.txt_det_cnt_ISOs.Name = "txt_det_cnt_ISOs"
        Me.txt_det_cnt_ISOs.ReadOnly = True
        Me.txt_det_cnt_ISOs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_ISOs.TabIndex = 98
        Me.txt_det_cnt_ISOs.TabStop = False
        Me.txt_det_cnt_ISOs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_VHDs
        '
        Me.txt_det_cnt_VHDs.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_VHDs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_VHDs.CausesValidation = False
        Me.txt_det_cnt_VHDs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_VHDs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_VHDs.Location = New System.Drawing.Point(421, 243)
        Me.txt_det_cnt_VHDs.Name = "txt_det_cnt_VHDs"
        Me.txt_det_cnt_VHDs.ReadOnly = True
        Me.txt_det_cnt_VHDs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_VHDs.TabIndex = 97
        Me.txt_det_cnt_VHDs.TabStop = False
        Me.txt_det_cnt_VHDs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_Excel
        '
        Me.txt_det_cnt_Excel.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_Excel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_Excel.CausesValidation = False
        Me.txt_det_cnt_Excel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_Excel.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_Excel.Location = New System.Drawing.Point(421, 91)
        Me.txt_det_cnt_Excel.Name = "txt_det_cnt_Excel"
        Me.txt_det_cnt_Excel.ReadOnly = True
        Me.txt_det_cnt_Excel.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_Excel.TabIndex = 96
        Me.txt_det_cnt_Excel.TabStop = False
        Me.txt_det_cnt_Excel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_PPTs
        '
        Me.txt_det_cnt_PPTs.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_PPTs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_PPTs.CausesValidation = False
        Me.txt_det_cnt_PPTs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_PPTs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_PPTs.Location = New System.Drawing.Point(421, 111)
        Me.txt_det_cnt_PPTs.Name = "txt_det_cnt_PPTs"
        Me.txt_det_cnt_PPTs.ReadOnly = True
        Me.txt_det_cnt_PPTs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_PPTs.TabIndex = 95
        Me.txt_det_cnt_PPTs.TabStop = False
        Me.txt_det_cnt_PPTs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_PDFs
        '
        Me.txt_det_cnt_PDFs.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_PDFs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_PDFs.CausesValidation = False
        Me.txt_det_cnt_PDFs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_PDFs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_PDFs.Location = New System.Drawing.Point(421, 131)
        Me.txt_det_cnt_PDFs.Name = "txt_det_cnt_PDFs"
        Me.txt_det_cnt_PDFs.ReadOnly = True
        Me.txt_det_cnt_PDFs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_PDFs.TabIndex = 94
        Me.txt_det_cnt_PDFs.TabStop = False
        Me.txt_det_cnt_PDFs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_det_cnt_WordDocs
        '
        Me.txt_det_cnt_WordDocs.BackColor = System.Drawing.Color.White
        Me.txt_det_cnt_WordDocs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_det_cnt_WordDocs.CausesValidation = False
        Me.txt_det_cnt_WordDocs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_det_cnt_WordDocs.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.txt_det_cnt_WordDocs.Location = New System.Drawing.Point(421, 71)
        Me.txt_det_cnt_WordDocs.Name = "txt_det_cnt_WordDocs"
        Me.txt_det_cnt_WordDocs.ReadOnly = True
        Me.txt_det_cnt_WordDocs.Size = New System.Drawing.Size(68, 14)
        Me.txt_det_cnt_WordDocs.TabIndex = 93
        Me.txt_det_cnt_WordDocs.TabStop = False
        Me.txt_det_cnt_WordDocs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(129, 203)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(237, 15)
        Me.Label53.TabIndex = 92
        Me.Label53.Text = "Application Archive Files (*.cab, *.jar, *.pst)"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(268, 453)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(98, 15)
        Me.Label52.TabIndex = 91
        Me.Label52.Text = "XML Files (*.xml)"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(158, 403)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(208, 15)
        Me.Label51.TabIndex = 90
        Me.Label51.Text = "System Files (*.dll, *.sys, *.dat, *.bin) "
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(196, 383)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(170, 15)
        Me.Label50.TabIndex = 89
        Me.Label50.Text = "Executable Files (*.exe, *.msi)"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(74, 333)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(292, 15)
        Me.Label48.TabIndex = 87
        Me.Label48.Text = "Video Files (*.mpeg, *.mpg, *.avi, *.wmv, *.rm, *.mov)"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(66, 313)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(300, 15)
        Me.Label47.TabIndex = 86
        Me.Label47.Text = "Audio Files (*.mp3, *.wav, *.wma, *.aac, *.m4a, *.m4p)"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(119, 293)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(247, 15)
        Me.Label46.TabIndex = 85
        Me.Label46.Text = "Image Files (*.jpg, *.jpeg, *.bmp, *.gif, *.png)"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(176, 243)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(190, 15)
        Me.Label43.TabIndex = 82
        Me.Label43.Text = "Virtual Hard Drives (*.vhd, *.vmdk)"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(160, 223)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(206, 15)
        Me.Label42.TabIndex = 81
        Me.Label42.Text = "Disk Image Files (*.iso, *.gho, *.ghs)"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(193, 183)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(173, 15)
        Me.Label14.TabIndex = 80
        Me.Label14.Text = "Compressed Files (*.zip, *.rar)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(194, 131)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(172, 15)
        Me.Label36.TabIndex = 73
        Me.Label36.Text = "Adobe PDF Documents (*.pdf)"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(92, 111)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(274, 15)
        Me.Label35.TabIndex = 72
        Me.Label35.Text = "MIcrosoft PowerPoint Presentations (*.ppt, *.pptx)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(129, 91)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(237, 15)
        Me.Label34.TabIndex = 71
        Me.Label34.Text = "Microsoft Excel Spreadsheets (*.xls, *.xlsx)"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(133, 71)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(233, 15)
        Me.Label33.TabIndex = 70
        Me.Label33.Text = "Microsoft Word Documents (*.doc, *.docx)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btn_SelectFolder
        '
        Me.btn_SelectFolder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_SelectFolder.Location = New System.Drawing.Point(13, 114)
        Me.btn_SelectFolder.Name = "btn_SelectFolder"
        Me.btn_SelectFolder.Size = New System.Drawing.Size(50, 24)
        Me.btn_SelectFolder.TabIndex = 92
        Me.btn_SelectFolder.TabStop = False
        Me.btn_SelectFolder.Text = "Browse"
        Me.btn_SelectFolder.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(13, 141)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(704, 13)
        Me.ProgressBar1.TabIndex = 93
        '
        'pnl_LeftNav
        '
        Me.pnl_LeftNav.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnl_LeftNav.BackColor = System.Drawing.Color.Silver
        Me.pnl_LeftNav.Controls.Add(Me.btn_Reporting_New)
        Me.pnl_LeftNav.Controls.Add(Me.btn_Configure_New)
        Me.pnl_LeftNav.Controls.Add(Me.btn_About_New)
        Me.pnl_LeftNav.Controls.Add(Me.btn_Analysis_New)
        Me.pnl_LeftNav.Controls.Add(Me.PictureBox1)
        Me.pnl_LeftNav.Location = New System.Drawing.Point(0, 95)
        Me.pnl_LeftNav.Name = "pnl_LeftNav"
        Me.pnl_LeftNav.Size = New System.Drawing.Size(130, 1256)
        Me.pnl_LeftNav.TabIndex = 113
        '
        'btn_Reporting_New
        '
        Me.btn_Reporting_New.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Reporting_New.Image = My.Resources.DS_Button_Reporting_Plain
        Me.btn_Reporting_New.Location = New System.Drawing.Point(3, 142)
        Me.btn_Reporting_New.Name = "btn_Reporting_New"
        Me.btn_Reporting_New.Size = New System.Drawing.Size(125, 45)
        Me.btn_Reporting_New.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn_Reporting_New.TabIndex = 12
        Me.btn_Reporting_New.TabStop = False
        '
        'btn_Configure_New
        '
        Me.btn_Configure_New.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Configure_New.Image = My.Resources.DS_Button_Config_Plain
        Me.btn_Configure_New.Location = New System.Drawing.Point(3, 190)
        Me.btn_Configure_New.Name = "btn_Configure_New"
        Me.btn_Configure_New.Size = New System.Drawing.Size(125, 45)
        Me.btn_Configure_New.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn_Configure_New.TabIndex = 11
        Me.btn_Configure_New.TabStop = False
        '
        'btn_About_New
        '
        Me.btn_About_New.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_About_New.Image = My.Resources.DS_Button_About_Plain
        Me.btn_About_New.Location = New System.Drawing.Point(3, 238)
        Me.btn_About_New.Name = "btn_About_New"
        Me.btn_About_New.Size = New System.Drawing.Size(125, 45)
        Me.btn_About_New.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn_About_New.TabIndex = 10
        Me.btn_About_New.TabStop = False
        '
        'btn_Analysis_New
        '
        Me.btn_Analysis_New.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Analysis_New.Image = My.Resources.DS_Button_Analysis_Plain
        Me.btn_Analysis_New.Location = New System.Drawing.Point(3, 94)
        Me.btn_Analysis_New.Name = "btn_Analysis_New"
        Me.btn_Analysis_New.Size = New System.Drawing.Size(125, 45)
        Me.btn_Analysis_New.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btn_Analysis_New.TabIndex = 9
        Me.btn_Analysis_New.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.DS_DriveImage
        Me.PictureBox1.Location = New System.Drawing.Point(1, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(130, 90)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'btn_Report
        '
        Me.btn_Report.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn_Report.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Report.Enabled = False
        Me.btn_Report.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Report.Location = New System.Drawing.Point(300, 268)
        Me.btn_Report.Name = "btn_Report"
        Me.btn_Report.Size = New System.Drawing.Size(128, 27)
        Me.btn_Report.TabIndex = 4
        Me.btn_Report.TabStop = False
        Me.btn_Report.Text = "Create Report"
        Me.btn_Report.UseVisualStyleBackColor = True
        '
        'Btn_Analyze
        '
        Me.Btn_Analyze.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Analyze.Enabled = False
        Me.Btn_Analyze.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Analyze.Location = New System.Drawing.Point(723, 111)
        Me.Btn_Analyze.Name = "Btn_Analyze"
        Me.Btn_Analyze.Size = New System.Drawing.Size(140, 28)
        Me.Btn_Analyze.TabIndex = 2
        Me.Btn_Analyze.TabStop = False
        Me.Btn_Analyze.Text = "Analyze Now"
        Me.Btn_Analyze.UseVisualStyleBackColor = True
        '
        'pnl_Analyze
        '
        Me.pnl_Analyze.BackColor = System.Drawing.Color.White
        Me.pnl_Analyze.Controls.Add(Me.lbl_NonDefaultConfig)
        Me.pnl_Analyze.Controls.Add(Me.btn_Report2)
        Me.pnl_Analyze.Controls.Add(Me.lbl_ScanRateTop)
        Me.pnl_Analyze.Controls.Add(Me.txt_ElapsedTime)
        Me.pnl_Analyze.Controls.Add(Me.txt_WorkingDirectoryStatus)
        Me.pnl_Analyze.Controls.Add(Me.pic_SubHeaderRightStretch)
        Me.pnl_Analyze.Controls.Add(Me.pnl_Details)
        Me.pnl_Analyze.Controls.Add(Me.pic_SubHeaderLeft)
        Me.pnl_Analyze.Controls.Add(Me.Label58)
        Me.pnl_Analyze.Controls.Add(Me.ProgressBar1)
        Me.pnl_Analyze.Controls.Add(Me.btn_SelectFolder)
        Me.pnl_Analyze.Controls.Add(Me.txt_EnterDriveOrFolder)
        Me.pnl_Analyze.Controls.Add(Me.Btn_Analyze)
        Me.pnl_Analyze.Controls.Add(Me.pnl_Results)
        Me.pnl_Analyze.Location = New System.Drawing.Point(130, 95)
        Me.pnl_Analyze.Name = "pnl_Analyze"
        Me.pnl_Analyze.Size = New System.Drawing.Size(872, 1256)
        Me.pnl_Analyze.TabIndex = 116
        '
        'lbl_NonDefaultConfig
        '
        Me.lbl_NonDefaultConfig.BackColor = System.Drawing.Color.Transparent
        Me.lbl_NonDefaultConfig.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_NonDefaultConfig.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_NonDefaultConfig.Location = New System.Drawing.Point(406, 95)
        Me.lbl_NonDefaultConfig.Name = "lbl_NonDefaultConfig"
        Me.lbl_NonDefaultConfig.Size = New System.Drawing.Size(310, 17)
        Me.lbl_NonDefaultConfig.TabIndex = 125
        Me.lbl_NonDefaultConfig.Text = "(Non-Default Configuration Selected)"
        Me.lbl_NonDefaultConfig.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_NonDefaultConfig.Visible = False
        '
        'btn_Report2
        '
        Me.btn_Report2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Report2.Enabled = False
        Me.btn_Report2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Report2.Location = New System.Drawing.Point(723, 141)
        Me.btn_Report2.Name = "btn_Report2"
        Me.btn_Report2.Size = New System.Drawing.Size(140, 28)
        Me.btn_Report2.TabIndex = 124
        Me.btn_Report2.TabStop = False
        Me.btn_Report2.Text = "Create Report"
        Me.btn_Report2.UseVisualStyleBackColor = True
        '
        'lbl_ScanRateTop
        '
        Me.lbl_ScanRateTop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ScanRateTop.ForeColor = System.Drawing.Color.Black
        Me.lbl_ScanRateTop.Location = New System.Drawing.Point(356, 96)
        Me.lbl_ScanRateTop.Name = "lbl_ScanRateTop"
        Me.lbl_ScanRateTop.Size = New System.Drawing.Size(361, 17)
        Me.lbl_ScanRateTop.TabIndex = 123
        Me.lbl_ScanRateTop.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_ElapsedTime
        '
        Me.txt_ElapsedTime.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ElapsedTime.Location = New System.Drawing.Point(624, 156)
        Me.txt_ElapsedTime.Name = "txt_ElapsedTime"
        Me.txt_ElapsedTime.Size = New System.Drawing.Size(90, 18)
        Me.txt_ElapsedTime.TabIndex = 122
        Me.txt_ElapsedTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_WorkingDirectoryStatus
        '
        Me.txt_WorkingDirectoryStatus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_WorkingDirectoryStatus.Location = New System.Drawing.Point(12, 156)
        Me.txt_WorkingDirectoryStatus.Name = "txt_WorkingDirectoryStatus"
        Me.txt_WorkingDirectoryStatus.Size = New System.Drawing.Size(588, 17)
        Me.txt_WorkingDirectoryStatus.TabIndex = 121
        '
        'pic_SubHeaderRightStretch
        '
        Me.pic_SubHeaderRightStretch.Image = My.Resources.DS_Scanning_SubHeader_Right
        Me.pic_SubHeaderRightStretch.Location = New System.Drawing.Point(159, 0)
        Me.pic_SubHeaderRightStretch.Name = "pic_SubHeaderRightStretch"
        Me.pic_SubHeaderRightStretch.Size = New System.Drawing.Size(800, 83)
        Me.pic_SubHeaderRightStretch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_SubHeaderRightStretch.TabIndex = 120
        Me.pic_SubHeaderRightStretch.TabStop = False
        '
        'pnl_Details
        '
        Me.pnl_Details.BackgroundImage = My.Resources.DS_UI_Scan_Tables_Detail
        Me.pnl_Details.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_Texts)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_Texts)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_Texts)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_Texts)
        Me.pnl_Details.Controls.Add(Me.Label33)
        Me.pnl_Details.Controls.Add(Me.Label56)
        Me.pnl_Details.Controls.Add(Me.Label34)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_Drawings)
        Me.pnl_Details.Controls.Add(Me.Label35)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_Drawings)
        Me.pnl_Details.Controls.Add(Me.Label36)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_Drawings)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_Drawings)
        Me.pnl_Details.Controls.Add(Me.Label55)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_MDBs)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_MDBs)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_MDBs)
        Me.pnl_Details.Controls.Add(Me.Label14)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_MDBs)
        Me.pnl_Details.Controls.Add(Me.Label42)
        Me.pnl_Details.Controls.Add(Me.Label54)
        Me.pnl_Details.Controls.Add(Me.Label43)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_EXEs)
        Me.pnl_Details.Controls.Add(Me.Label46)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_SysFiles)
        Me.pnl_Details.Controls.Add(Me.Label47)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_XMLs)
        Me.pnl_Details.Controls.Add(Me.Label48)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_Videos)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_Audios)
        Me.pnl_Details.Controls.Add(Me.Label50)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_Images)
        Me.pnl_Details.Controls.Add(Me.Label51)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_VHDs)
        Me.pnl_Details.Controls.Add(Me.Label52)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_ISOs)
        Me.pnl_Details.Controls.Add(Me.Label53)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_CABs)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_WordDocs)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_ZIPs)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_PDFs)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_PDFs)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_PPTs)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_PPTs)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_Excel)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_Excel)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_VHDs)
        Me.pnl_Details.Controls.Add(Me.txt_det_pct_WordDocs)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_ISOs)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_XMLs)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_CABs)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_SysFiles)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_ZIPs)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_EXEs)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_Videos)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_Videos)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_Audios)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_Audios)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_Images)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_Images)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_XMLs)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_VHDs)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_SysFiles)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_ISOs)
        Me.pnl_Details.Controls.Add(Me.txt_det_cnt_EXEs)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_CABs)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_WordDocs)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_ZIPs)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_PDFs)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_Excel)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_PPTs)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_PPTs)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_Excel)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_PDFs)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_ZIPs)
        Me.pnl_Details.Controls.Add(Me.txt_det_avg_WordDocs)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_CABs)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_XMLs)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_ISOs)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_SysFiles)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_VHDs)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_EXEs)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_Images)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_Videos)
        Me.pnl_Details.Controls.Add(Me.txt_det_siz_Audios)
        Me.pnl_Details.Location = New System.Drawing.Point(0, 673)
        Me.pnl_Details.Name = "pnl_Details"
        Me.pnl_Details.Size = New System.Drawing.Size(872, 545)
        Me.pnl_Details.TabIndex = 111
        '
        'pic_SubHeaderLeft
        '
        Me.pic_SubHeaderLeft.Image = My.Resources.DS_Analysis_SubHeader_Left
        Me.pic_SubHeaderLeft.Location = New System.Drawing.Point(0, 0)
        Me.pic_SubHeaderLeft.Name = "pic_SubHeaderLeft"
        Me.pic_SubHeaderLeft.Size = New System.Drawing.Size(163, 83)
        Me.pic_SubHeaderLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_SubHeaderLeft.TabIndex = 119
        Me.pic_SubHeaderLeft.TabStop = False
        '
        'pnl_Results
        '
        Me.pnl_Results.Controls.Add(Me.txt_pctMoreThan3Years)
        Me.pnl_Results.Controls.Add(Me.txt_avgMoreThan3Years)
        Me.pnl_Results.Controls.Add(Me.txt_pct1to3Years)
        Me.pnl_Results.Controls.Add(Me.txt_avg1to3Years)
        Me.pnl_Results.Controls.Add(Me.txt_sizMoreThan3Years)
        Me.pnl_Results.Controls.Add(Me.txt_siz1to3Years)
        Me.pnl_Results.Controls.Add(Me.txt_pct3to12Months)
        Me.pnl_Results.Controls.Add(Me.txt_avg3to12Months)
        Me.pnl_Results.Controls.Add(Me.txt_siz3to12Months)
        Me.pnl_Results.Controls.Add(Me.txt_AgeMoreThan3Years)
        Me.pnl_Results.Controls.Add(Me.txt_Age1to3Years)
        Me.pnl_Results.Controls.Add(Me.txt_Age3to12Months)
        Me.pnl_Results.Controls.Add(Me.txt_pctLessThan90Days)
        Me.pnl_Results.Controls.Add(Me.txt_avgLessThan90Days)
        Me.pnl_Results.Controls.Add(Me.txt_sizLessThan90Days)
        Me.pnl_Results.Controls.Add(Me.txt_AgeLessThan90Days)
        Me.pnl_Results.Controls.Add(Me.txt_pctBlockedFiles)
        Me.pnl_Results.Controls.Add(Me.txt_avgBlockedFiles)
        Me.pnl_Results.Controls.Add(Me.txt_sizBlockedFiles)
        Me.pnl_Results.Controls.Add(Me.txt_pctNotBlockedNotIndexedFiles)
        Me.pnl_Results.Controls.Add(Me.txt_avgNotBlockedNotIndexedFiles)
        Me.pnl_Results.Controls.Add(Me.txt_sizNotBlockedNotIndexedFiles)
        Me.pnl_Results.Controls.Add(Me.txt_pctPartiallyIndexableFiles)
        Me.pnl_Results.Controls.Add(Me.txt_avgPartiallyIndexableFiles)
        Me.pnl_Results.Controls.Add(Me.txt_sizPartiallyIndexableFiles)
        Me.pnl_Results.Controls.Add(Me.txt_pctFullyIndexableFiles)
        Me.pnl_Results.Controls.Add(Me.txt_avgFullyIndexableFiles)
        Me.pnl_Results.Controls.Add(Me.txt_sizFullyIndexableFiles)
        Me.pnl_Results.Controls.Add(Me.txt_cntBlockedFiles)
        Me.pnl_Results.Controls.Add(Me.txt_cntNotBlockedNotIndexedFiles)
        Me.pnl_Results.Controls.Add(Me.txt_cntPartiallyIndexableFiles)
        Me.pnl_Results.Controls.Add(Me.txt_cntFullyIndexableFiles)
        Me.pnl_Results.Controls.Add(Me.txt_MaxFilesPerFolder)
        Me.pnl_Results.Controls.Add(Me.txt_MaxFolderDepth)
        Me.pnl_Results.Controls.Add(Me.txt_AvgFilesPerFolder)
        Me.pnl_Results.Controls.Add(Me.txt_TotalNumberOfFolders)
        Me.pnl_Results.Controls.Add(Me.txt_MaximumFileSize)
        Me.pnl_Results.Controls.Add(Me.txt_AverageFileSize)
        Me.pnl_Results.Controls.Add(Me.txt_sizTotalFiles)
        Me.pnl_Results.Controls.Add(Me.txt_cntTotalFiles)
        Me.pnl_Results.Controls.Add(Me.Label12)
        Me.pnl_Results.Controls.Add(Me.Label11)
        Me.pnl_Results.Controls.Add(Me.Label10)
        Me.pnl_Results.Controls.Add(Me.Label6)
        Me.pnl_Results.Controls.Add(Me.Label5)
        Me.pnl_Results.Controls.Add(Me.Label3)
        Me.pnl_Results.Controls.Add(Me.Label2)
        Me.pnl_Results.Controls.Add(Me.Label1)
        Me.pnl_Results.Controls.Add(Me.PictureBox2)
        Me.pnl_Results.Location = New System.Drawing.Point(0, 190)
        Me.pnl_Results.Name = "pnl_Results"
        Me.pnl_Results.Size = New System.Drawing.Size(872, 482)
        Me.pnl_Results.TabIndex = 118
        '
        'txt_pctMoreThan3Years
        '
        Me.txt_pctMoreThan3Years.BackColor = System.Drawing.Color.Transparent
        Me.txt_pctMoreThan3Years.CausesValidation = False
        Me.txt_pctMoreThan3Years.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pctMoreThan3Years.Location = New System.Drawing.Point(789, 412)
        Me.txt_pctMoreThan3Years.Name = "txt_pctMoreThan3Years"
        Me.txt_pctMoreThan3Years.Size = New System.Drawing.Size(77, 20)
        Me.txt_pctMoreThan3Years.TabIndex = 160
        Me.txt_pctMoreThan3Years.Text = "0"
        Me.txt_pctMoreThan3Years.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_avgMoreThan3Years
        '
        Me.txt_avgMoreThan3Years.BackColor = System.Drawing.Color.Transparent
        Me.txt_avgMoreThan3Years.CausesValidation = False
        Me.txt_avgMoreThan3Years.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_avgMoreThan3Years.Location = New System.Drawing.Point(789, 358)
        Me.txt_avgMoreThan3Years.Name = "txt_avgMoreThan3Years"
        Me.txt_avgMoreThan3Years.Size = New System.Drawing.Size(77, 20)
        Me.txt_avgMoreThan3Years.TabIndex = 159
        Me.txt_avgMoreThan3Years.Text = "0"
        Me.txt_avgMoreThan3Years.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_pct1to3Years
        '
        Me.txt_pct1to3Years.BackColor = System.Drawing.Color.Transparent
        Me.txt_pct1to3Years.CausesValidation = False
        Me.txt_pct1to3Years.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pct1to3Years.Location = New System.Drawing.Point(702, 412)
        Me.txt_pct1to3Years.Name = "txt_pct1to3Years"
        Me.txt_pct1to3Years.Size = New System.Drawing.Size(77, 20)
        Me.txt_pct1to3Years.TabIndex = 158
        Me.txt_pct1to3Years.Text = "0"
        Me.txt_pct1to3Years.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_avg1to3Years
        '
        Me.txt_avg1to3Years.BackColor = System.Drawing.Color.Transparent
        Me.txt_avg1to3Years.CausesValidation = False
        Me.txt_avg1to3Years.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_avg1to3Years.Location = New System.Drawing.Point(702, 358)
        Me.txt_avg1to3Years.Name = "txt_avg1to3Years"
        Me.txt_avg1to3Years.Size = New System.Drawing.Size(77, 20)
        Me.txt_avg1to3Years.TabIndex = 157
        Me.txt_avg1to3Years.Text = "0"
        Me.txt_avg1to3Years.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_sizMoreThan3Years
        '
        Me.txt_sizMoreThan3Years.BackColor = System.Drawing.Color.Transparent
        Me.txt_sizMoreThan3Years.CausesValidation = False
        Me.txt_sizMoreThan3Years.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sizMoreThan3Years.Location = New System.Drawing.Point(789, 305)
        Me.txt_sizMoreThan3Years.Name = "txt_sizMoreThan3Years"
        Me.txt_sizMoreThan3Years.Size = New System.Drawing.Size(77, 20)
        Me.txt_sizMoreThan3Years.TabIndex = 156
        Me.txt_sizMoreThan3Years.Text = "0"
        Me.txt_sizMoreThan3Years.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_siz1to3Years
        '
        Me.txt_siz1to3Years.BackColor = System.Drawing.Color.Transparent
        Me.txt_siz1to3Years.CausesValidation = False
        Me.txt_siz1to3Years.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_siz1to3Years.Location = New System.Drawing.Point(702, 305)
        Me.txt_siz1to3Years.Name = "txt_siz1to3Years"
        Me.txt_siz1to3Years.Size = New System.Drawing.Size(77, 20)
        Me.txt_siz1to3Years.TabIndex = 155
        Me.txt_siz1to3Years.Text = "0"
        Me.txt_siz1to3Years.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_pct3to12Months
        '
        Me.txt_pct3to12Months.BackColor = System.Drawing.Color.Transparent
        Me.txt_pct3to12Months.CausesValidation = False
        Me.txt_pct3to12Months.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pct3to12Months.Location = New System.Drawing.Point(616, 412)
        Me.txt_pct3to12Months.Name = "txt_pct3to12Months"
        Me.txt_pct3to12Months.Size = New System.Drawing.Size(77, 20)
        Me.txt_pct3to12Months.TabIndex = 154
        Me.txt_pct3to12Months.Text = "0"
        Me.txt_pct3to12Months.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_avg3to12Months
        '
        Me.txt_avg3to12Months.BackColor = System.Drawing.Color.Transparent
        Me.txt_avg3to12Months.CausesValidation = False
        Me.txt_avg3to12Months.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_avg3to12Months.Location = New System.Drawing.Point(616, 358)
        Me.txt_avg3to12Months.Name = "txt_avg3to12Months"
        Me.txt_avg3to12Months.Size = New System.Drawing.Size(77, 20)
        Me.txt_avg3to12Months.TabIndex = 153
        Me.txt_avg3to12Months.Text = "0"
        Me.txt_avg3to12Months.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_siz3to12Months
        '
        Me.txt_siz3to12Months.BackColor = System.Drawing.Color.Transparent
        Me.txt_siz3to12Months.CausesValidation = False
        Me.txt_siz3to12Months.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_siz3to12Months.Location = New System.Drawing.Point(616, 305)
        Me.txt_siz3to12Months.Name = "txt_siz3to12Months"
        Me.txt_siz3to12Months.Size = New System.Drawing.Size(77, 20)
        Me.txt_siz3to12Months.TabIndex = 152
        Me.txt_siz3to12Months.Text = "0"
        Me.txt_siz3to12Months.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_AgeMoreThan3Years
        '
        Me.txt_AgeMoreThan3Years.BackColor = System.Drawing.Color.Transparent
        Me.txt_AgeMoreThan3Years.CausesValidation = False
        Me.txt_AgeMoreThan3Years.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AgeMoreThan3Years.Location = New System.Drawing.Point(789, 253)
        Me.txt_AgeMoreThan3Years.Name = "txt_AgeMoreThan3Years"
        Me.txt_AgeMoreThan3Years.Size = New System.Drawing.Size(77, 20)
        Me.txt_AgeMoreThan3Years.TabIndex = 151
        Me.txt_AgeMoreThan3Years.Text = "0"
        Me.txt_AgeMoreThan3Years.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Age1to3Years
        '
        Me.txt_Age1to3Years.BackColor = System.Drawing.Color.Transparent
        Me.txt_Age1to3Years.CausesValidation = False
        Me.txt_Age1to3Years.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Age1to3Years.Location = New System.Drawing.Point(702, 253)
        Me.txt_Age1to3Years.Name = "txt_Age1to3Years"
        Me.txt_Age1to3Years.Size = New System.Drawing.Size(77, 20)
        Me.txt_Age1to3Years.TabIndex = 150
        Me.txt_Age1to3Years.Text = "0"
        Me.txt_Age1to3Years.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Age3to12Months
        '
        Me.txt_Age3to12Months.BackColor = System.Drawing.Color.Transparent
        Me.txt_Age3to12Months.CausesValidation = False
        Me.txt_Age3to12Months.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Age3to12Months.Location = New System.Drawing.Point(616, 253)
        Me.txt_Age3to12Months.Name = "txt_Age3to12Months"
        Me.txt_Age3to12Months.Size = New System.Drawing.Size(77, 20)
        Me.txt_Age3to12Months.TabIndex = 149
        Me.txt_Age3to12Months.Text = "0"
        Me.txt_Age3to12Months.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_pctLessThan90Days
        '
        Me.txt_pctLessThan90Days.BackColor = System.Drawing.Color.Transparent
        Me.txt_pctLessThan90Days.CausesValidation = False
        Me.txt_pctLessThan90Days.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pctLessThan90Days.Location = New System.Drawing.Point(530, 412)
        Me.txt_pctLessThan90Days.Name = "txt_pctLessThan90Days"
        Me.txt_pctLessThan90Days.Size = New System.Drawing.Size(77, 20)
        Me.txt_pctLessThan90Days.TabIndex = 148
        Me.txt_pctLessThan90Days.Text = "0"
        Me.txt_pctLessThan90Days.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_avgLessThan90Days
        '
        Me.txt_avgLessThan90Days.BackColor = System.Drawing.Color.Transparent
        Me.txt_avgLessThan90Days.CausesValidation = False
        Me.txt_avgLessThan90Days.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_avgLessThan90Days.Location = New System.Drawing.Point(530, 358)
        Me.txt_avgLessThan90Days.Name = "txt_avgLessThan90Days"
        Me.txt_avgLessThan90Days.Size = New System.Drawing.Size(77, 20)
        Me.txt_avgLessThan90Days.TabIndex = 147
        Me.txt_avgLessThan90Days.Text = "0"
        Me.txt_avgLessThan90Days.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_sizLessThan90Days
        '
        Me.txt_sizLessThan90Days.BackColor = System.Drawing.Color.Transparent
        Me.txt_sizLessThan90Days.CausesValidation = False
        Me.txt_sizLessThan90Days.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sizLessThan90Days.Location = New System.Drawing.Point(530, 305)
        Me.txt_sizLessThan90Days.Name = "txt_sizLessThan90Days"
        Me.txt_sizLessThan90Days.Size = New System.Drawing.Size(77, 20)
        Me.txt_sizLessThan90Days.TabIndex = 146
        Me.txt_sizLessThan90Days.Text = "0"
        Me.txt_sizLessThan90Days.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_AgeLessThan90Days
        '
        Me.txt_AgeLessThan90Days.BackColor = System.Drawing.Color.Transparent
        Me.txt_AgeLessThan90Days.CausesValidation = False
        Me.txt_AgeLessThan90Days.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AgeLessThan90Days.Location = New System.Drawing.Point(530, 253)
        Me.txt_AgeLessThan90Days.Name = "txt_AgeLessThan90Days"
        Me.txt_AgeLessThan90Days.Size = New System.Drawing.Size(77, 20)
        Me.txt_AgeLessThan90Days.TabIndex = 145
        Me.txt_AgeLessThan90Days.Text = "0"
        Me.txt_AgeLessThan90Days.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_pctBlockedFiles
        '
        Me.txt_pctBlockedFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_pctBlockedFiles.CausesValidation = False
        Me.txt_pctBlockedFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pctBlockedFiles.Location = New System.Drawing.Point(346, 412)
        Me.txt_pctBlockedFiles.Name = "txt_pctBlockedFiles"
        Me.txt_pctBlockedFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_pctBlockedFiles.TabIndex = 144
        Me.txt_pctBlockedFiles.Text = "0"
        Me.txt_pctBlockedFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_avgBlockedFiles
        '
        Me.txt_avgBlockedFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_avgBlockedFiles.CausesValidation = False
        Me.txt_avgBlockedFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_avgBlockedFiles.Location = New System.Drawing.Point(346, 358)
        Me.txt_avgBlockedFiles.Name = "txt_avgBlockedFiles"
        Me.txt_avgBlockedFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_avgBlockedFiles.TabIndex = 143
        Me.txt_avgBlockedFiles.Text = "0"
        Me.txt_avgBlockedFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_sizBlockedFiles
        '
        Me.txt_sizBlockedFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_sizBlockedFiles.CausesValidation = False
        Me.txt_sizBlockedFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sizBlockedFiles.Location = New System.Drawing.Point(346, 305)
        Me.txt_sizBlockedFiles.Name = "txt_sizBlockedFiles"
        Me.txt_sizBlockedFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_sizBlockedFiles.TabIndex = 142
        Me.txt_sizBlockedFiles.Text = "0"
        Me.txt_sizBlockedFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_pctNotBlockedNotIndexedFiles
        '
        Me.txt_pctNotBlockedNotIndexedFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_pctNotBlockedNotIndexedFiles.CausesValidation = False
        Me.txt_pctNotBlockedNotIndexedFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pctNotBlockedNotIndexedFiles.Location = New System.Drawing.Point(260, 412)
        Me.txt_pctNotBlockedNotIndexedFiles.Name = "txt_pctNotBlockedNotIndexedFiles"
        Me.txt_pctNotBlockedNotIndexedFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_pctNotBlockedNotIndexedFiles.TabIndex = 141
        Me.txt_pctNotBlockedNotIndexedFiles.Text = "0"
        Me.txt_pctNotBlockedNotIndexedFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_avgNotBlockedNotIndexedFiles
        '
        Me.txt_avgNotBlockedNotIndexedFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_avgNotBlockedNotIndexedFiles.CausesValidation = False
        Me.txt_avgNotBlockedNotIndexedFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_avgNotBlockedNotIndexedFiles.Location = New System.Drawing.Point(260, 358)
        Me.txt_avgNotBlockedNotIndexedFiles.Name = "txt_avgNotBlockedNotIndexedFiles"
        Me.txt_avgNotBlockedNotIndexedFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_avgNotBlockedNotIndexedFiles.TabIndex = 140
        Me.txt_avgNotBlockedNotIndexedFiles.Text = "0"
        Me.txt_avgNotBlockedNotIndexedFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_sizNotBlockedNotIndexedFiles
        '
        Me.txt_sizNotBlockedNotIndexedFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_sizNotBlockedNotIndexedFiles.CausesValidation = False
        Me.txt_sizNotBlockedNotIndexedFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sizNotBlockedNotIndexedFiles.Location = New System.Drawing.Point(260, 305)
        Me.txt_sizNotBlockedNotIndexedFiles.Name = "txt_sizNotBlockedNotIndexedFiles"
        Me.txt_sizNotBlockedNotIndexedFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_sizNotBlockedNotIndexedFiles.TabIndex = 139
        Me.txt_sizNotBlockedNotIndexedFiles.Text = "0"
        Me.txt_sizNotBlockedNotIndexedFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_pctPartiallyIndexableFiles
        '
        Me.txt_pctPartiallyIndexableFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_pctPartiallyIndexableFiles.CausesValidation = False
        Me.txt_pctPartiallyIndexableFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pctPartiallyIndexableFiles.Location = New System.Drawing.Point(174, 412)
        Me.txt_pctPartiallyIndexableFiles.Name = "txt_pctPartiallyIndexableFiles"
        Me.txt_pctPartiallyIndexableFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_pctPartiallyIndexableFiles.TabIndex = 138
        Me.txt_pctPartiallyIndexableFiles.Text = "0"
        Me.txt_pctPartiallyIndexableFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_avgPartiallyIndexableFiles
        '
        Me.txt_avgPartiallyIndexableFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_avgPartiallyIndexableFiles.CausesValidation = False
        Me.txt_avgPartiallyIndexableFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_avgPartiallyIndexableFiles.Location = New System.Drawing.Point(174, 358)
        Me.txt_avgPartiallyIndexableFiles.Name = "txt_avgPartiallyIndexableFiles"
        Me.txt_avgPartiallyIndexableFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_avgPartiallyIndexableFiles.TabIndex = 137
        Me.txt_avgPartiallyIndexableFiles.Text = "0"
        Me.txt_avgPartiallyIndexableFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_sizPartiallyIndexableFiles
        '
        Me.txt_sizPartiallyIndexableFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_sizPartiallyIndexableFiles.CausesValidation = False
        Me.txt_sizPartiallyIndexableFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sizPartiallyIndexableFiles.Location = New System.Drawing.Point(174, 305)
        Me.txt_sizPartiallyIndexableFiles.Name = "txt_sizPartiallyIndexableFiles"
        Me.txt_sizPartiallyIndexableFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_sizPartiallyIndexableFiles.TabIndex = 136
        Me.txt_sizPartiallyIndexableFiles.Text = "0"
        Me.txt_sizPartiallyIndexableFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_pctFullyIndexableFiles
        '
        Me.txt_pctFullyIndexableFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_pctFullyIndexableFiles.CausesValidation = False
        Me.txt_pctFullyIndexableFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pctFullyIndexableFiles.Location = New System.Drawing.Point(88, 412)
        Me.txt_pctFullyIndexableFiles.Name = "txt_pctFullyIndexableFiles"
        Me.txt_pctFullyIndexableFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_pctFullyIndexableFiles.TabIndex = 135
        Me.txt_pctFullyIndexableFiles.Text = "0"
        Me.txt_pctFullyIndexableFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_avgFullyIndexableFiles
        '
        Me.txt_avgFullyIndexableFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_avgFullyIndexableFiles.CausesValidation = False
        Me.txt_avgFullyIndexableFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_avgFullyIndexableFiles.Location = New System.Drawing.Point(88, 358)
        Me.txt_avgFullyIndexableFiles.Name = "txt_avgFullyIndexableFiles"
        Me.txt_avgFullyIndexableFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_avgFullyIndexableFiles.TabIndex = 134
        Me.txt_avgFullyIndexableFiles.Text = "0"
        Me.txt_avgFullyIndexableFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_sizFullyIndexableFiles
        '
        Me.txt_sizFullyIndexableFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_sizFullyIndexableFiles.CausesValidation = False
        Me.txt_sizFullyIndexableFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sizFullyIndexableFiles.Location = New System.Drawing.Point(88, 305)
        Me.txt_sizFullyIndexableFiles.Name = "txt_sizFullyIndexableFiles"
        Me.txt_sizFullyIndexableFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_sizFullyIndexableFiles.TabIndex = 133
        Me.txt_sizFullyIndexableFiles.Text = "0"
        Me.txt_sizFullyIndexableFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_cntBlockedFiles
        '
        Me.txt_cntBlockedFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_cntBlockedFiles.CausesValidation = False
        Me.txt_cntBlockedFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cntBlockedFiles.Location = New System.Drawing.Point(346, 253)
        Me.txt_cntBlockedFiles.Name = "txt_cntBlockedFiles"
        Me.txt_cntBlockedFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_cntBlockedFiles.TabIndex = 132
        Me.txt_cntBlockedFiles.Text = "0"
        Me.txt_cntBlockedFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_cntNotBlockedNotIndexedFiles
        '
        Me.txt_cntNotBlockedNotIndexedFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_cntNotBlockedNotIndexedFiles.CausesValidation = False
        Me.txt_cntNotBlockedNotIndexedFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cntNotBlockedNotIndexedFiles.Location = New System.Drawing.Point(260, 253)
        Me.txt_cntNotBlockedNotIndexedFiles.Name = "txt_cntNotBlockedNotIndexedFiles"
        Me.txt_cntNotBlockedNotIndexedFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_cntNotBlockedNotIndexedFiles.TabIndex = 131
        Me.txt_cntNotBlockedNotIndexedFiles.Text = "0"
        Me.txt_cntNotBlockedNotIndexedFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_cntPartiallyIndexableFiles
        '
        Me.txt_cntPartiallyIndexableFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_cntPartiallyIndexableFiles.CausesValidation = False
        Me.txt_cntPartiallyIndexableFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cntPartiallyIndexableFiles.Location = New System.Drawing.Point(174, 253)
        Me.txt_cntPartiallyIndexableFiles.Name = "txt_cntPartiallyIndexableFiles"
        Me.txt_cntPartiallyIndexableFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_cntPartiallyIndexableFiles.TabIndex = 130
        Me.txt_cntPartiallyIndexableFiles.Text = "0"
        Me.txt_cntPartiallyIndexableFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_cntFullyIndexableFiles
        '
        Me.txt_cntFullyIndexableFiles.BackColor = System.Drawing.Color.Transparent
        Me.txt_cntFullyIndexableFiles.CausesValidation = False
        Me.txt_cntFullyIndexableFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cntFullyIndexableFiles.Location = New System.Drawing.Point(88, 253)
        Me.txt_cntFullyIndexableFiles.Name = "txt_cntFullyIndexableFiles"
        Me.txt_cntFullyIndexableFiles.Size = New System.Drawing.Size(77, 20)
        Me.txt_cntFullyIndexableFiles.TabIndex = 129
        Me.txt_cntFullyIndexableFiles.Text = "0"
        Me.txt_cntFullyIndexableFiles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_MaxFilesPerFolder
        '
        Me.txt_MaxFilesPerFolder.CausesValidation = False
        Me.txt_MaxFilesPerFolder.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_MaxFilesPerFolder.Location = New System.Drawing.Point(701, 90)
        Me.txt_MaxFilesPerFolder.Name = "txt_MaxFilesPerFolder"
        Me.txt_MaxFilesPerFolder.Size = New System.Drawing.Size(100, 15)
        Me.txt_MaxFilesPerFolder.TabIndex = 128
        '
        'txt_MaxFolderDepth
        '
        Me.txt_MaxFolderDepth.CausesValidation = False
        Me.txt_MaxFolderDepth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_MaxFolderDepth.Location = New System.Drawing.Point(701, 69)
        Me.txt_MaxFolderDepth.Name = "txt_MaxFolderDepth"
        Me.txt_MaxFolderDepth.Size = New System.Drawing.Size(100, 15)
        Me.txt_MaxFolderDepth.TabIndex = 127
        '
        'txt_AvgFilesPerFolder
        '
        Me.txt_AvgFilesPerFolder.CausesValidation = False
        Me.txt_AvgFilesPerFolder.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AvgFilesPerFolder.Location = New System.Drawing.Point(701, 48)
        Me.txt_AvgFilesPerFolder.Name = "txt_AvgFilesPerFolder"
        Me.txt_AvgFilesPerFolder.Size = New System.Drawing.Size(100, 15)
        Me.txt_AvgFilesPerFolder.TabIndex = 126
        '
        'txt_TotalNumberOfFolders
        '
        Me.txt_TotalNumberOfFolders.CausesValidation = False
        Me.txt_TotalNumberOfFolders.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_TotalNumberOfFolders.Location = New System.Drawing.Point(701, 27)
        Me.txt_TotalNumberOfFolders.Name = "txt_TotalNumberOfFolders"
        Me.txt_TotalNumberOfFolders.Size = New System.Drawing.Size(100, 15)
        Me.txt_TotalNumberOfFolders.TabIndex = 125
        '
        'txt_MaximumFileSize
        '
        Me.txt_MaximumFileSize.CausesValidation = False
        Me.txt_MaximumFileSize.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_MaximumFileSize.Location = New System.Drawing.Point(383, 90)
        Me.txt_MaximumFileSize.Name = "txt_MaximumFileSize"
        Me.txt_MaximumFileSize.Size = New System.Drawing.Size(100, 15)
        Me.txt_MaximumFileSize.TabIndex = 124
        '
        'txt_AverageFileSize
        '
        Me.txt_AverageFileSize.CausesValidation = False
        Me.txt_AverageFileSize.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AverageFileSize.Location = New System.Drawing.Point(383, 69)
        Me.txt_AverageFileSize.Name = "txt_AverageFileSize"
        Me.txt_AverageFileSize.Size = New System.Drawing.Size(100, 15)
        Me.txt_AverageFileSize.TabIndex = 123
        '
        'txt_sizTotalFiles
        '
        Me.txt_sizTotalFiles.CausesValidation = False
        Me.txt_sizTotalFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sizTotalFiles.Location = New System.Drawing.Point(383, 48)
        Me.txt_sizTotalFiles.Name = "txt_sizTotalFiles"
        Me.txt_sizTotalFiles.Size = New System.Drawing.Size(100, 15)
        Me.txt_sizTotalFiles.TabIndex = 122
        '
        'txt_cntTotalFiles
        '
        Me.txt_cntTotalFiles.CausesValidation = False
        Me.txt_cntTotalFiles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cntTotalFiles.Location = New System.Drawing.Point(383, 27)
        Me.txt_cntTotalFiles.Name = "txt_cntTotalFiles"
        Me.txt_cntTotalFiles.Size = New System.Drawing.Size(100, 15)
        Me.txt_cntTotalFiles.TabIndex = 121
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label12.Location = New System.Drawing.Point(549, 90)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 15)
        Me.Label12.TabIndex = 120
        Me.Label12.Text = "Max Files Per Folder:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label11.Location = New System.Drawing.Point(549, 69)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 15)
        Me.Label11.TabIndex = 119
        Me.Label11.Text = "Max Folder Depth:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(549, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 15)
        Me.Label10.TabIndex = 118
        Me.Label10.Text = "Average Files Per Folder:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(549, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 15)
        Me.Label6.TabIndex = 117
        Me.Label6.Text = "Number of Folders:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label5.Location = New System.Drawing.Point(231, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 15)
        Me.Label5.TabIndex = 116
        Me.Label5.Text = "Maximum File Size:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(231, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 15)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "Total Size of Files Found:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(231, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 15)
        Me.Label2.TabIndex = 114
        Me.Label2.Text = "Average File Size:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(231, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 15)
        Me.Label1.TabIndex = 113
        Me.Label1.Text = "Total # of Files Found:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.DS_UI_Scan_Tables
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(872, 483)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'pnl_Configure
        '
        Me.pnl_Configure.BackColor = System.Drawing.Color.White
        Me.pnl_Configure.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnl_Configure.Controls.Add(Me.Label7)
        Me.pnl_Configure.Controls.Add(Me.lbl_DefaultConfigNotice)
        Me.pnl_Configure.Controls.Add(Me.pnl_ConfigDetails)
        Me.pnl_Configure.Controls.Add(Me.lst_PartiallyIndexableFileTypesDEFAULT)
        Me.pnl_Configure.Controls.Add(Me.btn_RestoreDefaultConfig)
        Me.pnl_Configure.Controls.Add(Me.lst_FullyIndexableFileTypesDEFAULT)
        Me.pnl_Configure.Controls.Add(Me.lst_BlockedFileTypesDEFAULT)
        Me.pnl_Configure.Controls.Add(Me.PictureBox5)
        Me.pnl_Configure.Controls.Add(Me.PictureBox4)
        Me.pnl_Configure.Location = New System.Drawing.Point(406, 1372)
        Me.pnl_Configure.Name = "pnl_Configure"
        Me.pnl_Configure.Size = New System.Drawing.Size(90, 650)
        Me.pnl_Configure.TabIndex = 117
        Me.pnl_Configure.Visible = False
        '
        'Label7
        '
        Me.Label7.CausesValidation = False
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(19, 103)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(325, 18)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "Specify how DriveSight classifies files during analysis:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_DefaultConfigNotice
        '
        Me.lbl_DefaultConfigNotice.CausesValidation = False
        Me.lbl_DefaultConfigNotice.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_DefaultConfigNotice.Location = New System.Drawing.Point(19, 134)
        Me.lbl_DefaultConfigNotice.Name = "lbl_DefaultConfigNotice"
        Me.lbl_DefaultConfigNotice.Size = New System.Drawing.Size(245, 18)
        Me.lbl_DefaultConfigNotice.TabIndex = 129
        Me.lbl_DefaultConfigNotice.Text = "Default Configuration Currently Selected"
        Me.lbl_DefaultConfigNotice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_ConfigDetails
        '
        Me.pnl_ConfigDetails.BackgroundImage = My.Resources.DS_UI_Config_Back
        Me.pnl_ConfigDetails.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_ConfigDetails.Controls.Add(Me.lbl_ConfigDescription3)
        Me.pnl_ConfigDetails.Controls.Add(Me.btn_RemovePartiallyIndexableFile)
        Me.pnl_ConfigDetails.Controls.Add(Me.lst_FullyIndexableFileTypes)
        Me.pnl_ConfigDetails.Controls.Add(Me.lbl_ConfigDescription2)
        Me.pnl_ConfigDetails.Controls.Add(Me.Btn_RemoveFullyIndexableFile)
        Me.pnl_ConfigDetails.Controls.Add(Me.btn_AddFullyIndexableFile)
        Me.pnl_ConfigDetails.Controls.Add(Me.lbl_ConfigDescription1)
        Me.pnl_ConfigDetails.Controls.Add(Me.lst_BlockedFileTypes)
        Me.pnl_ConfigDetails.Controls.Add(Me.txt_AddBlockedFile)
        Me.pnl_ConfigDetails.Controls.Add(Me.txt_AddPartiallyIndexableFile)
        Me.pnl_ConfigDetails.Controls.Add(Me.btn_AddBlockedFile)
        Me.pnl_ConfigDetails.Controls.Add(Me.lst_PartiallyIndexableFileTypes)
        Me.pnl_ConfigDetails.Controls.Add(Me.btn_RemoveBlockedFile)
        Me.pnl_ConfigDetails.Controls.Add(Me.btn_AddPartiallyIndexableFile)
        Me.pnl_ConfigDetails.Controls.Add(Me.txt_AddFullyIndexableFile)
        Me.pnl_ConfigDetails.Location = New System.Drawing.Point(5, 155)
        Me.pnl_ConfigDetails.Name = "pnl_ConfigDetails"
        Me.pnl_ConfigDetails.Size = New System.Drawing.Size(787, 471)
        Me.pnl_ConfigDetails.TabIndex = 128
        '
        'lbl_ConfigDescription3
        '
        Me.lbl_ConfigDescription3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ConfigDescription3.CausesValidation = False
        Me.lbl_ConfigDescription3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ConfigDescription3.Location = New System.Drawing.Point(542, 372)
        Me.lbl_ConfigDescription3.Name = "lbl_ConfigDescription3"
        Me.lbl_ConfigDescription3.Size = New System.Drawing.Size(238, 89)
        Me.lbl_ConfigDescription3.TabIndex = 40
        Me.lbl_ConfigDescription3.Text = resources.GetString("lbl_ConfigDescription3.Text")
        '
        'lbl_ConfigDescription2
        '
        Me.lbl_ConfigDescription2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ConfigDescription2.CausesValidation = False
        Me.lbl_ConfigDescription2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ConfigDescription2.Location = New System.Drawing.Point(283, 372)
        Me.lbl_ConfigDescription2.Name = "lbl_ConfigDescription2"
        Me.lbl_ConfigDescription2.Size = New System.Drawing.Size(238, 89)
        Me.lbl_ConfigDescription2.TabIndex = 39
        Me.lbl_ConfigDescription2.Text = resources.GetString("lbl_ConfigDescription2.Text")
        '
        'lbl_ConfigDescription1
        '
        Me.lbl_ConfigDescription1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ConfigDescription1.CausesValidation = False
        Me.lbl_ConfigDescription1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ConfigDescription1.Location = New System.Drawing.Point(23, 372)
        Me.lbl_ConfigDescription1.Name = "lbl_ConfigDescription1"
        Me.lbl_ConfigDescription1.Size = New System.Drawing.Size(238, 89)
        Me.lbl_ConfigDescription1.TabIndex = 38
        Me.lbl_ConfigDescription1.Text = resources.GetString("lbl_ConfigDescription1.Text")
        '
        'lst_PartiallyIndexableFileTypesDEFAULT
        '
        Me.lst_PartiallyIndexableFileTypesDEFAULT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_PartiallyIndexableFileTypesDEFAULT.CausesValidation = False
        Me.lst_PartiallyIndexableFileTypesDEFAULT.Enabled = False
        Me.lst_PartiallyIndexableFileTypesDEFAULT.FormattingEnabled = True
        Me.lst_PartiallyIndexableFileTypesDEFAULT.Items.AddRange(New Object() {".mht", ".ppt", ".pptx", ".vsd"})
        Me.lst_PartiallyIndexableFileTypesDEFAULT.Location = New System.Drawing.Point(902, 476)
        Me.lst_PartiallyIndexableFileTypesDEFAULT.Name = "lst_PartiallyIndexableFileTypesDEFAULT"
        Me.lst_PartiallyIndexableFileTypesDEFAULT.Size = New System.Drawing.Size(10, 0)
        Me.lst_PartiallyIndexableFileTypesDEFAULT.Sorted = True
        Me.lst_PartiallyIndexableFileTypesDEFAULT.TabIndex = 127
        Me.lst_PartiallyIndexableFileTypesDEFAULT.Visible = False
        '
        'btn_RestoreDefaultConfig
        '
        Me.btn_RestoreDefaultConfig.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_RestoreDefaultConfig.Location = New System.Drawing.Point(350, 100)
        Me.btn_RestoreDefaultConfig.Name = "btn_RestoreDefaultConfig"
        Me.btn_RestoreDefaultConfig.Size = New System.Drawing.Size(130, 25)
        Me.btn_RestoreDefaultConfig.TabIndex = 128
        Me.btn_RestoreDefaultConfig.TabStop = False
        Me.btn_RestoreDefaultConfig.Text = "Restore Defaults"
        Me.btn_RestoreDefaultConfig.UseVisualStyleBackColor = True
        '
        'lst_FullyIndexableFileTypesDEFAULT
        '
        Me.lst_FullyIndexableFileTypesDEFAULT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_FullyIndexableFileTypesDEFAULT.CausesValidation = False
        Me.lst_FullyIndexableFileTypesDEFAULT.Enabled = False
        Me.lst_FullyIndexableFileTypesDEFAULT.FormattingEnabled = True
        Me.lst_FullyIndexableFileTypesDEFAULT.Items.AddRange(New Object() {".doc", ".docx", ".dot", ".dotx", ".htm", ".html", ".pdf", ".rtf", ".txt", ".xls", ".xlsx", ".xml"})
        Me.lst_FullyIndexableFileTypesDEFAULT.Location = New System.Drawing.Point(878, 476)
        Me.lst_FullyIndexableFileTypesDEFAULT.Name = "lst_FullyIndexableFileTypesDEFAULT"
        Me.lst_FullyIndexableFileTypesDEFAULT.Size = New System.Drawing.Size(10, 0)
        Me.lst_FullyIndexableFileTypesDEFAULT.Sorted = True
        Me.lst_FullyIndexableFileTypesDEFAULT.TabIndex = 126
        Me.lst_FullyIndexableFileTypesDEFAULT.Visible = False
        '
        'lst_BlockedFileTypesDEFAULT
        '
        Me.lst_BlockedFileTypesDEFAULT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lst_BlockedFileTypesDEFAULT.CausesValidation = False
        Me.lst_BlockedFileTypesDEFAULT.Enabled = False
        Me.lst_BlockedFileTypesDEFAULT.FormattingEnabled = True
        Me.lst_BlockedFileTypesDEFAULT.Items.AddRange(New Object() {".ade", ".adp", ".app", ".asa", ".ashx", ".asmx", ".asp", ".bas", ".bat", ".cdx", ".cer", ".chm", ".class", ".cmd", ".com", ".config", ".cpl", ".crt", ".csh", ".dll", ".exe", ".fxp", ".hlp", ".hta", ".htr", ".htw", ".ida", ".idc", ".idq", ".ins", ".isp", ".its", ".jse", ".ksh", ".lnk", ".mad", ".maf", ".mag", ".mam", ".maq", ".mar", ".mas", ".mat", ".mau", ".mav", ".maw", ".mda", ".mdb", ".mde", ".mdt", ".mdw", ".mdz", ".msc", ".msh", ".msh1", ".msh1xml", ".msh2", ".msh2xml", ".mshxml", ".msi", ".msp", ".mst", ".ops", ".pcd", ".pif", ".prf", ".prg", ".printer", ".pst", ".reg", ".rem", ".scf", ".scr", ".sct", ".shb", ".shs", ".shtm", ".shtml", ".soap", ".stm", ".url", ".vb", ".vbe", ".vbs", ".ws", ".wsc", ".wsf", ".wsh"})
        Me.lst_BlockedFileTypesDEFAULT.Location = New System.Drawing.Point(854, 476)
        Me.lst_BlockedFileTypesDEFAULT.Name = "lst_BlockedFileTypesDEFAULT"
        Me.lst_BlockedFileTypesDEFAULT.Size = New System.Drawing.Size(10, 0)
        Me.lst_BlockedFileTypesDEFAULT.Sorted = True
        Me.lst_BlockedFileTypesDEFAULT.TabIndex = 125
        Me.lst_BlockedFileTypesDEFAULT.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.DS_Scanning_SubHeader_Right
        Me.PictureBox5.Location = New System.Drawing.Point(159, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(800, 83)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 124
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.DS_Config_SubHeader_Left
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(163, 83)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 123
        Me.PictureBox4.TabStop = False
        '
        'pic_MainHeaderLeft
        '
        Me.pic_MainHeaderLeft.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_MainHeaderLeft.Image = My.Resources.DS_Header_Left2
        Me.pic_MainHeaderLeft.Location = New System.Drawing.Point(0, 0)
        Me.pic_MainHeaderLeft.Name = "pic_MainHeaderLeft"
        Me.pic_MainHeaderLeft.Size = New System.Drawing.Size(374, 95)
        Me.pic_MainHeaderLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_MainHeaderLeft.TabIndex = 118
        Me.pic_MainHeaderLeft.TabStop = False
        '
        'pic_MainHeaderRightStretch
        '
        Me.pic_MainHeaderRightStretch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_MainHeaderRightStretch.Image = My.Resources.DS_Header_Right2
        Me.pic_MainHeaderRightStretch.Location = New System.Drawing.Point(370, 0)
        Me.pic_MainHeaderRightStretch.Name = "pic_MainHeaderRightStretch"
        Me.pic_MainHeaderRightStretch.Size = New System.Drawing.Size(1800, 95)
        Me.pic_MainHeaderRightStretch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_MainHeaderRightStretch.TabIndex = 119
        Me.pic_MainHeaderRightStretch.TabStop = False
        '
        'pnl_MainBanner
        '
        Me.pnl_MainBanner.Controls.Add(Me.pic_MainHeaderRightStretch)
        Me.pnl_MainBanner.Controls.Add(Me.pic_MainHeaderLeft)
        Me.pnl_MainBanner.Location = New System.Drawing.Point(0, 0)
        Me.pnl_MainBanner.Name = "pnl_MainBanner"
        Me.pnl_MainBanner.Size = New System.Drawing.Size(100, 95)
        Me.pnl_MainBanner.TabIndex = 118
        '
        'pnl_About
        '
        Me.pnl_About.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_About.Controls.Add(Me.pnl_About2)
        Me.pnl_About.Controls.Add(Me.PictureBox7)
        Me.pnl_About.Controls.Add(Me.PictureBox6)
        Me.pnl_About.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnl_About.Location = New System.Drawing.Point(212, 1372)
        Me.pnl_About.Name = "pnl_About"
        Me.pnl_About.Size = New System.Drawing.Size(50, 650)
        Me.pnl_About.TabIndex = 119
        Me.pnl_About.Visible = False
        '
        'pnl_About2
        '
        Me.pnl_About2.BackgroundImage = My.Resources.DS_About_Background
        Me.pnl_About2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_About2.Controls.Add(Me.lbl_Version)
        Me.pnl_About2.Controls.Add(Me.Label18)
        Me.pnl_About2.Controls.Add(Me.Label17)
        Me.pnl_About2.Controls.Add(Me.txt_AboutTELDEVIA)
        Me.pnl_About2.Controls.Add(Me.txt_AboutDriveSight)
        Me.pnl_About2.Controls.Add(Me.Label16)
        Me.pnl_About2.Controls.Add(Me.txt_AboutTELDEVIA_Bullets)
        Me.pnl_About2.Controls.Add(Me.Label4)
        Me.pnl_About2.Controls.Add(Me.Label25)
        Me.pnl_About2.Controls.Add(Me.Label24)
        Me.pnl_About2.Location = New System.Drawing.Point(3, 83)
        Me.pnl_About2.Name = "pnl_About2"
        Me.pnl_About2.Size = New System.Drawing.Size(839, 550)
        Me.pnl_About2.TabIndex = 126
        '
        'lbl_Version
        '
        Me.lbl_Version.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Version.Location = New System.Drawing.Point(631, 505)
        Me.lbl_Version.Name = "lbl_Version"
        Me.lbl_Version.Size = New System.Drawing.Size(187, 14)
        Me.lbl_Version.TabIndex = 145
        Me.lbl_Version.Text = "DriveSight v 1.0.48.0"
        Me.lbl_Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(673, 533)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(105, 14)
        Me.Label18.TabIndex = 144
        Me.Label18.Text = "All Rights Reserved."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(628, 520)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(196, 14)
        Me.Label17.TabIndex = 127
        Me.Label17.Text = "© Copyright Example Software Inc., 2009"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_AboutTELDEVIA
        '
        Me.txt_AboutTELDEVIA.BackColor = System.Drawing.Color.White
        Me.txt_AboutTELDEVIA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_AboutTELDEVIA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AboutTELDEVIA.Location = New System.Drawing.Point(10, 250)
        Me.txt_AboutTELDEVIA.Multiline = True
        Me.txt_AboutTELDEVIA.Name = "txt_AboutTELDEVIA"
        Me.txt_AboutTELDEVIA.ReadOnly = True
        Me.txt_AboutTELDEVIA.Size = New System.Drawing.Size(575, 191)
        Me.txt_AboutTELDEVIA.TabIndex = 142
        Me.txt_AboutTELDEVIA.Text = resources.GetString("txt_AboutTELDEVIA.Text")
        '
        'txt_AboutDriveSight
        '
        Me.txt_AboutDriveSight.BackColor = System.Drawing.Color.White
        Me.txt_AboutDriveSight.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_AboutDriveSight.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AboutDriveSight.Location = New System.Drawing.Point(131, 38)
        Me.txt_AboutDriveSight.Multiline = True
        Me.txt_AboutDriveSight.Name = "txt_AboutDriveSight"
        Me.txt_AboutDriveSight.ReadOnly = True
        Me.txt_AboutDriveSight.Size = New System.Drawing.Size(691, 159)
        Me.txt_AboutDriveSight.TabIndex = 143
        Me.txt_AboutDriveSight.Text = resources.GetString("txt_AboutDriveSight.Text")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label16.Location = New System.Drawing.Point(627, 273)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(191, 16)
        Me.Label16.TabIndex = 139
        Me.Label16.Text = "drivesight@examplesoftware.example"
        '
        'txt_AboutTELDEVIA_Bullets
        '
        Me.txt_AboutTELDEVIA_Bullets.BackColor = System.Drawing.Color.White
        Me.txt_AboutTELDEVIA_Bullets.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_AboutTELDEVIA_Bullets.CausesValidation = False
        Me.txt_AboutTELDEVIA_Bullets.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AboutTELDEVIA_Bullets.Location = New System.Drawing.Point(34, 438)
        Me.txt_AboutTELDEVIA_Bullets.Multiline = True
        Me.txt_AboutTELDEVIA_Bullets.Name = "txt_AboutTELDEVIA_Bullets"
        Me.txt_AboutTELDEVIA_Bullets.ReadOnly = True
        Me.txt_AboutTELDEVIA_Bullets.Size = New System.Drawing.Size(458, 139)
        Me.txt_AboutTELDEVIA_Bullets.TabIndex = 137
        Me.txt_AboutTELDEVIA_Bullets.Text = resources.GetString("txt_AboutTELDEVIA_Bullets.Text")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Location = New System.Drawing.Point(627, 250)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 16)
        Me.Label4.TabIndex = 138
        Me.Label4.Text = "www.examplesoftware.example"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(627, 328)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(171, 16)
        Me.Label25.TabIndex = 141
        Me.Label25.Text = "Toll free:  (800) 555-0100"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label24.Location = New System.Drawing.Point(627, 298)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 16)
        Me.Label24.TabIndex = 140
        Me.Label24.Text = "consulting@examplesoftware.example"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.DS_Scanning_SubHeader_Right
        Me.PictureBox7.Location = New System.Drawing.Point(159, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(800, 83)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 125
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.DS_About_SubHeader_Left
        Me.PictureBox6.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(163, 83)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 124
        Me.PictureBox6.TabStop = False
        '
        'pnl_Reports
        '
        Me.pnl_Reports.Controls.Add(Me.Label15)
        Me.pnl_Reports.Controls.Add(Me.txt_ReportingBlurb)
        Me.pnl_Reports.Controls.Add(Me.Label9)
        Me.pnl_Reports.Controls.Add(Me.Label8)
        Me.pnl_Reports.Controls.Add(Me.WebBrowser1)
        Me.pnl_Reports.Controls.Add(Me.Label13)
        Me.pnl_Reports.Controls.Add(Me.PictureBox8)
        Me.pnl_Reports.Controls.Add(Me.PictureBox9)
        Me.pnl_Reports.Controls.Add(Me.btn_Report)
        Me.pnl_Reports.Location = New System.Drawing.Point(565, 1382)
        Me.pnl_Reports.Name = "pnl_Reports"
        Me.pnl_Reports.Size = New System.Drawing.Size(850, 650)
        Me.pnl_Reports.TabIndex = 120
        Me.pnl_Reports.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(10, 101)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(102, 25)
        Me.Label15.TabIndex = 135
        Me.Label15.Text = "Overview"
        '
        'txt_ReportingBlurb
        '
        Me.txt_ReportingBlurb.BackColor = System.Drawing.Color.White
        Me.txt_ReportingBlurb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_ReportingBlurb.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ReportingBlurb.Location = New System.Drawing.Point(15, 129)
        Me.txt_ReportingBlurb.Multiline = True
        Me.txt_ReportingBlurb.Name = "txt_ReportingBlurb"
        Me.txt_ReportingBlurb.ReadOnly = True
        Me.txt_ReportingBlurb.Size = New System.Drawing.Size(782, 102)
        Me.txt_ReportingBlurb.TabIndex = 134
        Me.txt_ReportingBlurb.TabStop = False
        Me.txt_ReportingBlurb.Text = resources.GetString("txt_ReportingBlurb.Text")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(10, 331)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(180, 25)
        Me.Label9.TabIndex = 133
        Me.Label9.Text = "Previous Reports"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(10, 249)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(154, 25)
        Me.Label8.TabIndex = 132
        Me.Label8.Text = "Current Report"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(15, 364)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(782, 254)
        Me.WebBrowser1.TabIndex = 131
        Me.WebBrowser1.TabStop = False
        Me.WebBrowser1.Url = New System.Uri("c:\", System.UriKind.Absolute)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(13, 274)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(278, 16)
        Me.Label13.TabIndex = 126
        Me.Label13.Text = "Generate report from the most recent analysis:"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.DS_Scanning_SubHeader_Right
        Me.PictureBox8.Location = New System.Drawing.Point(159, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(800, 83)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 125
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.DS_Reporting_SubHeader_Left
        Me.PictureBox9.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(163, 83)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 124
        Me.PictureBox9.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'pic_SubHeaderRightStretch2
        '
        Me.pic_SubHeaderRightStretch2.Image = My.Resources.DS_Scanning_SubHeader_Right
        Me.pic_SubHeaderRightStretch2.Location = New System.Drawing.Point(0, 0)
        Me.pic_SubHeaderRightStretch2.Name = "pic_SubHeaderRightStretch2"
        Me.pic_SubHeaderRightStretch2.Size = New System.Drawing.Size(2200, 83)
        Me.pic_SubHeaderRightStretch2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_SubHeaderRightStretch2.TabIndex = 125
        Me.pic_SubHeaderRightStretch2.TabStop = False
        '
        'pnl_SubHeaderStretch2
        '
        Me.pnl_SubHeaderStretch2.Controls.Add(Me.pic_SubHeaderRightStretch2)
        Me.pnl_SubHeaderStretch2.Location = New System.Drawing.Point(1002, 95)
        Me.pnl_SubHeaderStretch2.Name = "pnl_SubHeaderStretch2"
        Me.pnl_SubHeaderStretch2.Size = New System.Drawing.Size(354, 83)
        Me.pnl_SubHeaderStretch2.TabIndex = 126
        '
        'DriveSightMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.Color.White
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(1601, 1026)
        Me.Controls.Add(Me.pnl_SubHeaderStretch2)
        Me.Controls.Add(Me.pnl_Reports)
        Me.Controls.Add(Me.pnl_About)
        Me.Controls.Add(Me.pnl_MainBanner)
        Me.Controls.Add(Me.pnl_Configure)
        Me.Controls.Add(Me.pnl_LeftNav)
        Me.Controls.Add(Me.pnl_Analyze)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1023, 300)
        Me.Name = "DriveSightMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "DriveSight for SharePoint - Example Software, Inc."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnl_LeftNav.ResumeLayout(False)
        CType(Me.btn_Reporting_New, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Configure_New, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_About_New, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_Analysis_New, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Analyze.ResumeLayout(False)
        Me.pnl_Analyze.PerformLayout()
        CType(Me.pic_SubHeaderRightStretch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Details.ResumeLayout(False)
        Me.pnl_Details.PerformLayout()
        CType(Me.pic_SubHeaderLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Results.ResumeLayout(False)
        Me.pnl_Results.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Configure.ResumeLayout(False)
        Me.pnl_ConfigDetails.ResumeLayout(False)
        Me.pnl_ConfigDetails.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_MainHeaderLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_MainHeaderRightStretch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_MainBanner.ResumeLayout(False)
        Me.pnl_About.ResumeLayout(False)
        Me.pnl_About2.ResumeLayout(False)
        Me.pnl_About2.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Reports.ResumeLayout(False)
        Me.pnl_Reports.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_SubHeaderRightStretch2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_SubHeaderStretch2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
