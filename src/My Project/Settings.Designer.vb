Option Strict On
Option Explicit On

Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        ''' Under Mono a list still at its default and changed in place, as SaveUserSettings does, is
        ''' written out empty; setting each list again before saving makes Save write its items.
        ''' </summary>
        Public Overrides Sub Save()
            For Each name As String In {"stg_BlockedFiles", "stg_FullyIndexableFiles", "stg_PartiallyIndexableFiles"}
                Me(name) = Me(name)
            Next
            MyBase.Save()
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>.ade</string><string>.adp</string><string>.app</string><string>.asa</string><string>.ashx</string><string>.asmx</string><string>.asp</string><string>.bas</string><string>.bat</string><string>.cdx</string><string>.cer</string><string>.chm</string><string>.class</string><string>.cmd</string><string>.com</string><string>.config</string><string>.cpl</string><string>.crt</string><string>.csh</string><string>.dll</string><string>.exe</string><string>.fxp</string><string>.hlp</string><string>.hta</string><string>.htr</string><string>.htw</string><string>.ida</string><string>.idc</string><string>.idq</string><string>.ins</string><string>.isp</string><string>.its</string><string>.jse</string><string>.ksh</string><string>.lnk</string><string>.mad</string><string>.maf</string><string>.mag</string><string>.mam</string><string>.maq</string><string>.mar</string><string>.mas</string><string>.mat</string><string>.mau</string><string>.mav</string><string>.maw</string><string>.mda</string><string>.mdb</string><string>.mde</string><string>.mdt</string><string>.mdw</string><string>.mdz</string><string>.msc</string><string>.msh</string><string>.msh1</string><string>.msh1xml</string><string>.msh2</string><string>.msh2xml</string><string>.mshxml</string><string>.msi</string><string>.msp</string><string>.mst</string><string>.ops</string><string>.pcd</string><string>.pif</string><string>.prf</string><string>.prg</string><string>.printer</string><string>.pst</string><string>.reg</string><string>.rem</string><string>.scf</string><string>.scr</string><string>.sct</string><string>.shb</string><string>.shs</string><string>.shtm</string><string>.shtml</string><string>.soap</string><string>.stm</string><string>.url</string><string>.vb</string><string>.vbe</string><string>.vbs</string><string>.ws</string><string>.wsc</string><string>.wsf</string><string>.wsh</string></ArrayOfString>")>  _
        Public Property stg_BlockedFiles() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("stg_BlockedFiles"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("stg_BlockedFiles") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>.doc</string><string>.docx</string><string>.dot</string><string>.dotx</string><string>.htm</string><string>.html</string><string>.pdf</string><string>.rtf</string><string>.txt</string><string>.xls</string><string>.xlsx</string><string>.xml</string></ArrayOfString>")>  _
        Public Property stg_FullyIndexableFiles() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("stg_FullyIndexableFiles"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("stg_FullyIndexableFiles") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""><string>.mht</string><string>.ppt</string><string>.pptx</string><string>.vsd</string></ArrayOfString>")>  _
        Public Property stg_PartiallyIndexableFiles() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("stg_PartiallyIndexableFiles"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("stg_PartiallyIndexableFiles") = value
            End Set
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.DriveSight.My.MySettings
            Get
                Return Global.DriveSight.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
