Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms as a user would: raises their events through the handlers they wire,
''' and answers the message boxes they show.
''' </summary>
Friend Module FormDriver

    ''' <summary>Raises a control's event (OnClick, OnKeyDown, ...) as Windows Forms does.</summary>
    Sub Raise(ByVal ctrl As Control, ByVal onEvent As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {args.GetType()}, Nothing).Invoke(ctrl, {args})
    End Sub

    Sub Click(ByVal ctrl As Control)
        Raise(ctrl, "OnClick", EventArgs.Empty)
    End Sub

    Sub TypeAndEnter(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Return))
    End Sub

    ''' <summary>A main window as the program starts it, on the saved settings as they are.</summary>
    Function StartMain() As DriveSightMain
        Dim form As New DriveSightMain
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>A main window as at a first start: no settings saved yet, so the lists are the defaults.</summary>
    Function StartFresh() As DriveSightMain
        For Each company As String In Directory.GetDirectories(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
            For Each saved As String In Directory.GetDirectories(company, "DriveSight.Tests*")
                Directory.Delete(saved, True)
            Next
        Next
        Global.DriveSight.My.MySettings.Default.Reload()
        Return StartMain()
    End Function

    Function NewFolder() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ds_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    Sub WriteFile(ByVal root As String, ByVal relative As String, ByVal size As Integer, Optional ByVal daysOld As Integer = 0)
        Dim full As String = Path.Combine(root, relative)
        Directory.CreateDirectory(Path.GetDirectoryName(full))
        File.WriteAllBytes(full, New Byte(size - 1) {})
        File.SetLastWriteTime(full, Now.AddDays(-daysOld))
    End Sub

    ''' <summary>
    ''' A tree of known content: one file in each indexability group, two in each age bucket but
    ''' the newest, and folders three deep.
    ''' </summary>
    Function MakeTree() As String
        Dim root As String = NewFolder()
        WriteFile(root, "report.doc", 3000)
        WriteFile(root, "setup.exe", 500, 400)
        WriteFile(root, Path.Combine("a", "b", "c", "page.mht"), 100, 100)
        WriteFile(root, Path.Combine("a", "notes.xyz"), 10, 2000)
        WriteFile(root, Path.Combine("a", "photo.jpg"), 1024, 800)
        Return root
    End Function

    ''' <summary>Runs body in a new, empty working folder, where the program keeps Reports under Mono.</summary>
    Sub InNewWorkingFolder(ByVal body As Action)
        Dim here As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = NewFolder()
        Try
            body()
        Finally
            Environment.CurrentDirectory = here
        End Try
    End Sub

    Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

End Module

''' <summary>
''' Answers every message box that opens while it lives, with the given button, and keeps their
''' texts.
''' </summary>
Friend Class MessageBoxAnswerer
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly answer As DialogResult
    Private WithEvents poll As New Timer With {.Interval = 50}

    Sub New(Optional ByVal answer As DialogResult = DialogResult.OK)
        Me.answer = answer
        poll.Start()
    End Sub

    Private Sub poll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles poll.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible Then
                Texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                box.DialogResult = answer
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        poll.Dispose()
    End Sub

End Class
