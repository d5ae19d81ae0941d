' Declares the designer half of the main window. It holds controls for editing three lists of file
' types (partially indexable, fully indexable and blocked), for entering a drive or folder, and
' for showing scan figures by file category and by file age, all laid out on switchable panels.
' Every control is a Friend WithEvents field. That lets handlers in the other half of this partial
' class bind with Handles clauses, and lets the designer's initialization code create and assign
' each one. The class also imports two functions from the Windows networking library mpr.dll, so
' the form can add or cancel a network connection described by a Netresource record.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DriveSightMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Text entry, add and remove controls for the three file-type lists. Handlers reach them
    ''' through these fields. Renaming one breaks every Handles clause and designer assignment that
    ''' names it, unless both are renamed together.
    ''' </summary>
    Friend WithEvents txt_AddPartiallyIndexableFile As System.Windows.Forms.TextBox
    Friend WithEvents txt_AddFullyIndexableFile As System.Windows.Forms.TextBox
    Friend WithEvents btn_AddPartiallyIndexableFile As System.Windows.Forms.Button
    Friend WithEvents btn_AddFullyIndexableFile As System.Windows.Forms.Button
    Friend WithEvents btn_RemovePartiallyIndexableFile As System.Windows.Forms.Button
    ''' <summary>
    ''' VB identifiers ignore case, so this capital B does not clash with the lower-case naming of
    ''' its siblings. Handles clauses can refer to it either way.
    ''' </summary>
    Friend WithEvents Btn_RemoveFullyIndexableFile As System.Windows.Forms.Button
    Friend WithEvents txt_AddBlockedFile As System.Windows.Forms.TextBox
    Friend WithEvents btn_RemoveBlockedFile As System.Windows.Forms.Button
    Friend WithEvents btn_AddBlockedFile As System.Windows.Forms.Button
    ''' <summary>
    ''' The editable lists themselves. A ListBox keeps items as objects and shows their ToString
    ''' text, so any code that reads these back gets whatever was added.
    ''' </summary>
    Friend WithEvents lst_BlockedFileTypes As System.Windows.Forms.ListBox
    Friend WithEvents lst_FullyIndexableFileTypes As System.Windows.Forms.ListBox
    Friend WithEvents lst_PartiallyIndexableFileTypes As System.Windows.Forms.ListBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread. Its handler can therefore update these
    ''' controls directly without Invoke, but a long Tick handler freezes the window.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label58 As System.Windows.Forms.Label
    ''' <summary>
    ''' The drive or folder to work on is entered as free text. Nothing in this declaration checks
    ''' its format.
    ''' </summary>
    Friend WithEvents txt_EnterDriveOrFolder As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each file category gets text boxes whose names end in cnt, siz, avg and pct. Only Texts,
    ''' Drawings and MDBs have cnt and siz boxes declared. The other categories have pct and avg
    ''' only, so code filling a full row must not assume all four exist for every category.
    ''' </summary>
    Friend WithEvents txt_det_pct_Texts As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_Texts As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_Texts As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_Texts As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txt_det_pct_Drawings As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_Drawings As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_Drawings As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_Drawings As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txt_det_pct_MDBs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_MDBs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_MDBs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_MDBs As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txt_det_pct_EXEs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_pct_SysFiles As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_pct_XMLs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_pct_Videos As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_pct_Audios As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_pct_Images As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_pct_VHDs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_pct_ISOs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_pct_CABs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_pct_ZIPs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_pct_PDFs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_pct_PPTs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_pct_Excel As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_pct_WordDocs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_XMLs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_SysFiles As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_EXEs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_Videos As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_Audios As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_Images As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_VHDs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_ISOs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_CABs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_ZIPs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_Excel As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_PPTs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_avg_PDFs As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Despite the txt_ prefix, these are Labels, not TextBoxes. Code sets their Text property, the
    ''' user cannot edit them, and they raise no TextChanged edits from typing.
    ''' </summary>
    Friend WithEvents txt_MaxFolderDepth As System.Windows.Forms.Label
    Friend WithEvents txt_AvgFilesPerFolder As System.Windows.Forms.Label
    Friend WithEvents txt_TotalNumberOfFolders As System.Windows.Forms.Label
    Friend WithEvents txt_MaximumFileSize As System.Windows.Forms.Label
    Friend WithEvents txt_AverageFileSize As System.Windows.Forms.Label
    Friend WithEvents txt_sizTotalFiles As System.Windows.Forms.Label
    Friend WithEvents txt_cntTotalFiles As System.Windows.Forms.Label
    ''' <summary>
    ''' Panels act as separate pages of the window. Switching pages means toggling Visible or
    ''' bringing one to the front, and controls inside a hidden panel keep their values.
    ''' </summary>
    Friend WithEvents pnl_MainBanner As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_About As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_Reports As System.Windows.Forms.Panel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lbl_ScanRateTop As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents txt_AboutTELDEVIA_Bullets As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These navigation buttons are PictureBoxes, not Buttons. They respond to Click but take no
    ''' keyboard focus and have no default-button behaviour.
    ''' </summary>
    Friend WithEvents btn_Reporting_New As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Configure_New As System.Windows.Forms.PictureBox
    Friend WithEvents btn_About_New As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Analysis_New As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Report2 As System.Windows.Forms.Button
    Friend WithEvents pic_SubHeaderRightStretch2 As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_SubHeaderStretch2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A second ListBox stands alongside each editable list. This gives the form a separate set of
    ''' items to compare against or copy back from. Together with the restore button and the
    ''' non-default notice label, they support returning the three lists to a baseline.
    ''' </summary>
    Friend WithEvents lst_PartiallyIndexableFileTypesDEFAULT As System.Windows.Forms.ListBox
    Friend WithEvents lst_FullyIndexableFileTypesDEFAULT As System.Windows.Forms.ListBox
    Friend WithEvents lst_BlockedFileTypesDEFAULT As System.Windows.Forms.ListBox
    Friend WithEvents btn_RestoreDefaultConfig As System.Windows.Forms.Button
    Friend WithEvents lbl_NonDefaultConfig As System.Windows.Forms.Label
    Friend WithEvents lbl_DefaultConfigNotice As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_AboutDriveSight As System.Windows.Forms.TextBox
    Friend WithEvents txt_AboutTELDEVIA As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' Totals for the indexability classes and the four age buckets are Labels as well. The name
    ''' endings cnt, siz, avg and pct follow the same scheme as the category text boxes above.
    ''' </summary>
    Friend WithEvents txt_cntFullyIndexableFiles As System.Windows.Forms.Label
    Friend WithEvents txt_pctMoreThan3Years As System.Windows.Forms.Label
    Friend WithEvents txt_avgMoreThan3Years As System.Windows.Forms.Label
    Friend WithEvents txt_pct1to3Years As System.Windows.Forms.Label
    Friend WithEvents txt_avg1to3Years As System.Windows.Forms.Label
    Friend WithEvents txt_sizMoreThan3Years As System.Windows.Forms.Label
    Friend WithEvents txt_siz1to3Years As System.Windows.Forms.Label
    Friend WithEvents txt_pct3to12Months As System.Windows.Forms.Label
    Friend WithEvents txt_avg3to12Months As System.Windows.Forms.Label
    Friend WithEvents txt_siz3to12Months As System.Windows.Forms.Label
    ''' <summary>
    ''' Age bucket captions are held in Labels, so the bucket wording can be changed at run time
    ''' without touching layout.
    ''' </summary>
    Friend WithEvents txt_AgeMoreThan3Years As System.Windows.Forms.Label
    Friend WithEvents txt_Age1to3Years As System.Windows.Forms.Label
    Friend WithEvents txt_Age3to12Months As System.Windows.Forms.Label
    Friend WithEvents txt_pctLessThan90Days As System.Windows.Forms.Label
    Friend WithEvents txt_avgLessThan90Days As System.Windows.Forms.Label
    Friend WithEvents txt_sizLessThan90Days As System.Windows.Forms.Label
    Friend WithEvents txt_AgeLessThan90Days As System.Windows.Forms.Label
    Friend WithEvents txt_pctBlockedFiles As System.Windows.Forms.Label
    Friend WithEvents txt_avgBlockedFiles As System.Windows.Forms.Label
    Friend WithEvents txt_sizBlockedFiles As System.Windows.Forms.Label
    Friend WithEvents txt_pctNotBlockedNotIndexedFiles As System.Windows.Forms.Label
    Friend WithEvents txt_avgNotBlockedNotIndexedFiles As System.Windows.Forms.Label
    Friend WithEvents txt_sizNotBlockedNotIndexedFiles As System.Windows.Forms.Label
    Friend WithEvents txt_pctPartiallyIndexableFiles As System.Windows.Forms.Label
    Friend WithEvents txt_avgPartiallyIndexableFiles As System.Windows.Forms.Label
    Friend WithEvents txt_sizPartiallyIndexableFiles As System.Windows.Forms.Label
    Friend WithEvents txt_pctFullyIndexableFiles As System.Windows.Forms.Label
    Friend WithEvents txt_avgFullyIndexableFiles As System.Windows.Forms.Label
    Friend WithEvents txt_sizFullyIndexableFiles As System.Windows.Forms.Label
    Friend WithEvents txt_cntBlockedFiles As System.Windows.Forms.Label
    Friend WithEvents txt_cntNotBlockedNotIndexedFiles As System.Windows.Forms.Label
    Friend WithEvents txt_cntPartiallyIndexableFiles As System.Windows.Forms.Label
    ''' <summary>
    ''' Configuration details sit on their own panel, separate from the result panels, so editing
    ''' lists and reading results can be shown one at a time.
    ''' </summary>
    Friend WithEvents pnl_ConfigDetails As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents pnl_About2 As System.Windows.Forms.Panel
    Friend WithEvents txt_ReportingBlurb As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbl_ConfigDescription3 As System.Windows.Forms.Label
    Friend WithEvents lbl_ConfigDescription2 As System.Windows.Forms.Label
    Friend WithEvents lbl_ConfigDescription1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Version As System.Windows.Forms.Label
    ''' <summary>
    ''' A second Forms timer, independent of Timer1. Each has its own Interval and Enabled state,
    ''' and both tick on the UI thread, so their handlers never run at the same moment.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

#End Region

    ''' <summary>
    ''' Binds the ANSI entry point of WNetAddConnection2. A Declare without an Ansi, Unicode or Auto
    ''' modifier marshals strings as ANSI, which matches the A alias. The Netresource record goes by
    ''' reference, so its field layout must match the native structure. Passing Nothing for the
    ''' password or user name makes Windows use the current credentials. The result is zero on
    ''' success, otherwise a Win32 error code.
    ''' </summary>
    Declare Function WNetAddConnection2 Lib "mpr.dll" Alias "WNetAddConnection2A" (ByRef lpNetResource As Netresource, ByVal lpPassword As String, ByVal lpUserName As String, ByVal dwFlags As Integer) As Integer
    ''' <summary>
    ''' "mpr" without an extension resolves to the same mpr.dll, because the loader appends .dll.
    ''' lpName can be a local device name or a remote name. fForce is an Integer standing in for a
    ''' Win32 BOOL: any nonzero value drops the connection even with open files. A zero result means
    ''' success.
    ''' </summary>
    Declare Function WNetCancelConnection2 Lib "mpr" Alias "WNetCancelConnection2A" (ByVal lpName As String, ByVal dwFlags As Integer, ByVal fForce As Integer) As Integer
End Class
