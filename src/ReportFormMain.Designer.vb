<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportFormMain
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
        Me.components = New System.ComponentModel.Container()
        Me.chart_Indexable = New ZedGraph.ZedGraphControl()
        Me.chart_Blocked = New ZedGraph.ZedGraphControl()
        Me.chart_Age = New ZedGraph.ZedGraphControl()
        Me.chart_ByFileType = New ZedGraph.ZedGraphControl()
        Me.SuspendLayout()
        '
        'chart_Indexable
        '
        Me.chart_Indexable.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.chart_Indexable.CausesValidation = False
        Me.chart_Indexable.IsEnableHPan = False
        Me.chart_Indexable.IsEnableHZoom = False
        Me.chart_Indexable.IsEnableVPan = False
        Me.chart_Indexable.IsEnableVZoom = False
        Me.chart_Indexable.IsEnableWheelZoom = False
        Me.chart_Indexable.IsPrintFillPage = False
        Me.chart_Indexable.IsShowContextMenu = False
        Me.chart_Indexable.IsShowCopyMessage = False
        Me.chart_Indexable.Location = New System.Drawing.Point(24, 53)
        Me.chart_Indexable.Margin = New System.Windows.Forms.Padding(0)
        Me.chart_Indexable.Name = "chart_Indexable"
        Me.chart_Indexable.PanButtons = System.Windows.Forms.MouseButtons.None
        Me.chart_Indexable.PanButtons2 = System.Windows.Forms.MouseButtons.None
        Me.chart_Indexable.PanModifierKeys = System.Windows.Forms.Keys.None
        Me.chart_Indexable.ScrollGrace = 0.0R
        Me.chart_Indexable.ScrollMaxX = 0.0R
        Me.chart_Indexable.ScrollMaxY = 0.0R
        Me.chart_Indexable.ScrollMaxY2 = 0.0R
        Me.chart_Indexable.ScrollMinX = 0.0R
        Me.chart_Indexable.ScrollMinY = 0.0R
        Me.chart_Indexable.ScrollMinY2 = 0.0R
        Me.chart_Indexable.Size = New System.Drawing.Size(320, 260)
        Me.chart_Indexable.TabIndex = 0
        Me.chart_Indexable.TabStop = False
        Me.chart_Indexable.ZoomButtons = System.Windows.Forms.MouseButtons.None
        '
        'chart_Blocked
        '
        Me.chart_Blocked.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.chart_Blocked.CausesValidation = False
        Me.chart_Blocked.IsEnableHPan = False
        Me.chart_Blocked.IsEnableHZoom = False
        Me.chart_Blocked.IsEnableVPan = False
        Me.chart_Blocked.IsEnableVZoom = False
        Me.chart_Blocked.IsEnableWheelZoom = False
        Me.chart_Blocked.IsPrintFillPage = False
        Me.chart_Blocked.IsShowContextMenu = False
        Me.chart_Blocked.IsShowCopyMessage = False
        Me.chart_Blocked.Location = New System.Drawing.Point(565, 53)
        Me.chart_Blocked.Margin = New System.Windows.Forms.Padding(0)
        Me.chart_Blocked.Name = "chart_Blocked"
        Me.chart_Blocked.PanButtons = System.Windows.Forms.MouseButtons.None
        Me.chart_Blocked.PanButtons2 = System.Windows.Forms.MouseButtons.None
        Me.chart_Blocked.PanModifierKeys = System.Windows.Forms.Keys.None
        Me.chart_Blocked.ScrollGrace = 0.0R
        Me.chart_Blocked.ScrollMaxX = 0.0R
        Me.chart_Blocked.ScrollMaxY = 0.0R
        Me.chart_Blocked.ScrollMaxY2 = 0.0R
        Me.chart_Blocked.ScrollMinX = 0.0R
        Me.chart_Blocked.ScrollMinY = 0.0R
        Me.chart_Blocked.ScrollMinY2 = 0.0R
        Me.chart_Blocked.Size = New System.Drawing.Size(320, 260)
        Me.chart_Blocked.TabIndex = 9
        Me.chart_Blocked.TabStop = False
        Me.chart_Blocked.ZoomButtons = System.Windows.Forms.MouseButtons.None
        '
        'chart_Age
        '
        Me.chart_Age.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.chart_Age.CausesValidation = False
        Me.chart_Age.IsEnableHPan = False
        Me.chart_Age.IsEnableHZoom = False
        Me.chart_Age.IsEnableVPan = False
        Me.chart_Age.IsEnableVZoom = False
        Me.chart_Age.IsEnableWheelZoom = False
        Me.chart_Age.IsPrintFillPage = False
        Me.chart_Age.IsShowContextMenu = False
        Me.chart_Age.IsShowCopyMessage = False
        Me.chart_Age.Location = New System.Drawing.Point(565, 376)
        Me.chart_Age.Margin = New System.Windows.Forms.Padding(0)
        Me.chart_Age.Name = "chart_Age"
        Me.chart_Age.PanButtons = System.Windows.Forms.MouseButtons.None
        Me.chart_Age.PanButtons2 = System.Windows.Forms.MouseButtons.None
        Me.chart_Age.PanModifierKeys = System.Windows.Forms.Keys.None
        Me.chart_Age.ScrollGrace = 0.0R
        Me.chart_Age.ScrollMaxX = 0.0R
        Me.chart_Age.ScrollMaxY = 0.0R
        Me.chart_Age.ScrollMaxY2 = 0.0R
        Me.chart_Age.ScrollMinX = 0.0R
        Me.chart_Age.ScrollMinY = 0.0R
        Me.chart_Age.ScrollMinY2 = 0.0R
        Me.chart_Age.Size = New System.Drawing.Size(320, 260)
        Me.chart_Age.TabIndex = 12
        Me.chart_Age.TabStop = False
        Me.chart_Age.ZoomButtons = System.Windows.Forms.MouseButtons.None
        '
        'chart_ByFileType
        '
        Me.chart_ByFileType.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.chart_ByFileType.CausesValidation = False
        Me.chart_ByFileType.IsEnableHPan = False
        Me.chart_ByFileType.IsEnableHZoom = False
        Me.chart_ByFileType.IsEnableVPan = False
        Me.chart_ByFileType.IsEnableVZoom = False
        Me.chart_ByFileType.IsEnableWheelZoom = False
        Me.chart_ByFileType.IsPrintFillPage = False
        Me.chart_ByFileType.IsShowContextMenu = False
        Me.chart_ByFileType.IsShowCopyMessage = False
        Me.chart_ByFileType.Location = New System.Drawing.Point(24, 376)
        Me.chart_ByFileType.Margin = New System.Windows.Forms.Padding(0)
        Me.chart_ByFileType.Name = "chart_ByFileType"
        Me.chart_ByFileType.PanButtons = System.Windows.Forms.MouseButtons.None
        Me.chart_ByFileType.PanButtons2 = System.Windows.Forms.MouseButtons.None
        Me.chart_ByFileType.PanModifierKeys = System.Windows.Forms.Keys.None
        Me.chart_ByFileType.ScrollGrace = 0.0R
        Me.chart_ByFileType.ScrollMaxX = 0.0R
        Me.chart_ByFileType.ScrollMaxY = 0.0R
        Me.chart_ByFileType.ScrollMaxY2 = 0.0R
        Me.chart_ByFileType.ScrollMinX = 0.0R
        Me.chart_ByFileType.ScrollMinY = 0.0R
        Me.chart_ByFileType.ScrollMinY2 = 0.0R
        Me.chart_ByFileType.Size = New System.Drawing.Size(320, 260)
        Me.chart_ByFileType.TabIndex = 13
        Me.chart_ByFileType.TabStop = False
        Me.chart_ByFileType.ZoomButtons = System.Windows.Forms.MouseButtons.None
        '
        'ReportFormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1040, 1046)
        Me.ControlBox = False
        Me.Controls.Add(Me.chart_ByFileType)
        Me.Controls.Add(Me.chart_Age)
        Me.Controls.Add(Me.chart_Blocked)
        Me.Controls.Add(Me.chart_Indexable)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ReportFormMain"
        Me.Text = "ReportFormMain"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chart_Indexable As ZedGraph.ZedGraphControl
    Friend WithEvents chart_Blocked As ZedGraph.ZedGraphControl
    Friend WithEvents chart_Age As ZedGraph.ZedGraphControl
    Friend WithEvents chart_ByFileType As ZedGraph.ZedGraphControl
End Class
