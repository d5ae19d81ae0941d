Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' The program's images and its report template, read from Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("DriveSight.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property DS_About_Background() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_About_Background"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_About_SubHeader_Left() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_About_SubHeader_Left"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Analysis_SubHeader_Left() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Analysis_SubHeader_Left"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Button_About_Hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Button_About_Hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Button_About_Lit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Button_About_Lit"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Button_About_Plain() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Button_About_Plain"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Button_Analysis_Hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Button_Analysis_Hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Button_Analysis_Lit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Button_Analysis_Lit"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Button_Analysis_Plain() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Button_Analysis_Plain"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Button_Config_Hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Button_Config_Hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Button_Config_Lit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Button_Config_Lit"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Button_Config_Plain() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Button_Config_Plain"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Button_Reporting_Hover() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Button_Reporting_Hover"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Button_Reporting_Lit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Button_Reporting_Lit"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Button_Reporting_Plain() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Button_Reporting_Plain"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Config_SubHeader_Left() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Config_SubHeader_Left"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_DriveImage() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_DriveImage"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Header_Left2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Header_Left2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Header_Right2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Header_Right2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Reporting_SubHeader_Left() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Reporting_SubHeader_Left"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_Scanning_SubHeader_Right() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_Scanning_SubHeader_Right"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_UI_Config_Back() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_UI_Config_Back"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_UI_Scan_Tables() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_UI_Scan_Tables"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DS_UI_Scan_Tables_Detail() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DS_UI_Scan_Tables_Detail"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ReportBase1() As String
            Get
                Return ResourceManager.GetString("ReportBase1")
            End Get
        End Property

    End Module

End Namespace
