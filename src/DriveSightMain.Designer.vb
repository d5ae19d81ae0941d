Partial Class DriveSightMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_det_avg_WordDocs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_XMLs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_SysFiles As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_EXEs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_Videos As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_Audios As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_Images As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_VHDs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_ISOs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_CABs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_ZIPs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_Excel As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_PPTs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_PDFs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_siz_WordDocs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_EXEs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_SysFiles As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_XMLs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_Images As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_Audios As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_Videos As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_ZIPs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_CABs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_ISOs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_VHDs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_Excel As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_PPTs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_PDFs As System.Windows.Forms.TextBox
    Friend WithEvents txt_det_cnt_WordDocs As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents btn_SelectFolder As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents pnl_LeftNav As System.Windows.Forms.Panel
    Friend WithEvents btn_Report As System.Windows.Forms.Button
    Friend WithEvents Btn_Analyze As System.Windows.Forms.Button
    Friend WithEvents pnl_Analyze As System.Windows.Forms.Panel
    Friend WithEvents pnl_Details As System.Windows.Forms.Panel
    Friend WithEvents pnl_Configure As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_Results As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

    Friend WithEvents pic_MainHeaderLeft As System.Windows.Forms.PictureBox
    Friend WithEvents pic_MainHeaderRightStretch As System.Windows.Forms.PictureBox
    Friend WithEvents pic_SubHeaderLeft As System.Windows.Forms.PictureBox
    Friend WithEvents pic_SubHeaderRightStretch As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_ElapsedTime As System.Windows.Forms.Label
    Friend WithEvents txt_WorkingDirectoryStatus As System.Windows.Forms.Label
    Friend WithEvents txt_MaxFilesPerFolder As System.Windows.Forms.Label
    ''' <summary>
    ''' This field is Public, unlike the Friend controls around it, so code outside this assembly
    ''' can reach this dialog through the form.
    ''' </summary>
    Public WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
End Class
