<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CapacityPlan
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_IndexSize = New System.Windows.Forms.TextBox()
        Me.txt_RecommendedDiskSpace = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_EstimatedTimeFullCrawl = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_EstimatedTimeIncremental = New System.Windows.Forms.TextBox()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.txt_EstimatedSearchDBSize = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_CapacityPlan = New System.Windows.Forms.Label()
        Me.pic_CapacityHdrLeft = New System.Windows.Forms.PictureBox()
        Me.pic_CapacityStretch = New System.Windows.Forms.PictureBox()
        CType(Me.pic_CapacityHdrLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_CapacityStretch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(133, 167)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Estimated Index Size:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(34, 220)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Recommended Disk Space for Index:"
        '
        'txt_IndexSize
        '
        Me.txt_IndexSize.BackColor = System.Drawing.Color.White
        Me.txt_IndexSize.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_IndexSize.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_IndexSize.Location = New System.Drawing.Point(307, 167)
        Me.txt_IndexSize.Name = "txt_IndexSize"
        Me.txt_IndexSize.ReadOnly = True
        Me.txt_IndexSize.Size = New System.Drawing.Size(123, 16)
        Me.txt_IndexSize.TabIndex = 2
        Me.txt_IndexSize.TabStop = False
        Me.txt_IndexSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_RecommendedDiskSpace
        '
        Me.txt_RecommendedDiskSpace.BackColor = System.Drawing.Color.White
        Me.txt_RecommendedDiskSpace.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_RecommendedDiskSpace.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_RecommendedDiskSpace.Location = New System.Drawing.Point(307, 220)
        Me.txt_RecommendedDiskSpace.Name = "txt_RecommendedDiskSpace"
        Me.txt_RecommendedDiskSpace.ReadOnly = True
        Me.txt_RecommendedDiskSpace.Size = New System.Drawing.Size(123, 16)
        Me.txt_RecommendedDiskSpace.TabIndex = 3
        Me.txt_RecommendedDiskSpace.TabStop = False
        Me.txt_RecommendedDiskSpace.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(78, 330)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(196, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Estimated Time for Full Crawl:"
        '
        'txt_EstimatedTimeFullCrawl
        '
        Me.txt_EstimatedTimeFullCrawl.BackColor = System.Drawing.Color.White
        Me.txt_EstimatedTimeFullCrawl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_EstimatedTimeFullCrawl.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_EstimatedTimeFullCrawl.Location = New System.Drawing.Point(307, 330)
        Me.txt_EstimatedTimeFullCrawl.Name = "txt_EstimatedTimeFullCrawl"
        Me.txt_EstimatedTimeFullCrawl.ReadOnly = True
        Me.txt_EstimatedTimeFullCrawl.Size = New System.Drawing.Size(123, 16)
        Me.txt_EstimatedTimeFullCrawl.TabIndex = 5
        Me.txt_EstimatedTimeFullCrawl.TabStop = False
        Me.txt_EstimatedTimeFullCrawl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 384)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(246, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Estimated Time for Incremental Crawl:"
        '
        'txt_EstimatedTimeIncremental
        '
        Me.txt_EstimatedTimeIncremental.BackColor = System.Drawing.Color.White
        Me.txt_EstimatedTimeIncremental.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_EstimatedTimeIncremental.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_EstimatedTimeIncremental.Location = New System.Drawing.Point(307, 384)
        Me.txt_EstimatedTimeIncremental.Name = "txt_EstimatedTimeIncremental"
        Me.txt_EstimatedTimeIncremental.ReadOnly = True
        Me.txt_EstimatedTimeIncremental.Size = New System.Drawing.Size(123, 16)
        Me.txt_EstimatedTimeIncremental.TabIndex = 7
        Me.txt_EstimatedTimeIncremental.TabStop = False
        Me.txt_EstimatedTimeIncremental.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_OK
        '
        Me.btn_OK.Location = New System.Drawing.Point(225, 437)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(74, 23)
        Me.btn_OK.TabIndex = 8
        Me.btn_OK.Text = "OK"
        Me.btn_OK.UseVisualStyleBackColor = True
        '
        'txt_EstimatedSearchDBSize
        '
        Me.txt_EstimatedSearchDBSize.BackColor = System.Drawing.Color.White
        Me.txt_EstimatedSearchDBSize.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_EstimatedSearchDBSize.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_EstimatedSearchDBSize.Location = New System.Drawing.Point(307, 274)
        Me.txt_EstimatedSearchDBSize.Name = "txt_EstimatedSearchDBSize"
        Me.txt_EstimatedSearchDBSize.ReadOnly = True
        Me.txt_EstimatedSearchDBSize.Size = New System.Drawing.Size(123, 16)
        Me.txt_EstimatedSearchDBSize.TabIndex = 10
        Me.txt_EstimatedSearchDBSize.TabStop = False
        Me.txt_EstimatedSearchDBSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(67, 274)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(207, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Estimated SSP Search DB Size:"
        '
        'lbl_CapacityPlan
        '
        Me.lbl_CapacityPlan.AutoSize = True
        Me.lbl_CapacityPlan.BackColor = System.Drawing.Color.Transparent
        Me.lbl_CapacityPlan.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CapacityPlan.ForeColor = System.Drawing.Color.Black
        Me.lbl_CapacityPlan.Location = New System.Drawing.Point(133, 119)
        Me.lbl_CapacityPlan.Name = "lbl_CapacityPlan"
        Me.lbl_CapacityPlan.Size = New System.Drawing.Size(253, 22)
        Me.lbl_CapacityPlan.TabIndex = 11
        Me.lbl_CapacityPlan.Text = "Capacity Planning for Search"
        Me.lbl_CapacityPlan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic_CapacityHdrLeft
        '
        Me.pic_CapacityHdrLeft.Image = My.Resources.Resources.DS_Header_Left2
        Me.pic_CapacityHdrLeft.Location = New System.Drawing.Point(0, 0)
        Me.pic_CapacityHdrLeft.Name = "pic_CapacityHdrLeft"
        Me.pic_CapacityHdrLeft.Size = New System.Drawing.Size(374, 95)
        Me.pic_CapacityHdrLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_CapacityHdrLeft.TabIndex = 12
        Me.pic_CapacityHdrLeft.TabStop = False
        '
        'pic_CapacityStretch
        '
        Me.pic_CapacityStretch.Image = My.Resources.Resources.DS_Header_Right2
        Me.pic_CapacityStretch.Location = New System.Drawing.Point(352, 0)
        Me.pic_CapacityStretch.Name = "pic_CapacityStretch"
        Me.pic_CapacityStretch.Size = New System.Drawing.Size(327, 95)
        Me.pic_CapacityStretch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_CapacityStretch.TabIndex = 13
        Me.pic_CapacityStretch.TabStop = False
        '
        'CapacityPlan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(515, 490)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl_CapacityPlan)
        Me.Controls.Add(Me.pic_CapacityStretch)
        Me.Controls.Add(Me.pic_CapacityHdrLeft)
        Me.Controls.Add(Me.txt_EstimatedSearchDBSize)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btn_OK)
        Me.Controls.Add(Me.txt_EstimatedTimeIncremental)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_EstimatedTimeFullCrawl)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_RecommendedDiskSpace)
        Me.Controls.Add(Me.txt_IndexSize)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "CapacityPlan"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Capacity Planning"
        CType(Me.pic_CapacityHdrLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_CapacityStretch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_IndexSize As System.Windows.Forms.TextBox
    Friend WithEvents txt_RecommendedDiskSpace As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_EstimatedTimeFullCrawl As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_EstimatedTimeIncremental As System.Windows.Forms.TextBox
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents txt_EstimatedSearchDBSize As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_CapacityPlan As System.Windows.Forms.Label
    Friend WithEvents pic_CapacityHdrLeft As System.Windows.Forms.PictureBox
    Friend WithEvents pic_CapacityStretch As System.Windows.Forms.PictureBox
End Class
