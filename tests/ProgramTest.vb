<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test its own working folder and registry subkey, clears the shared values, and
''' afterwards disposes every form the test left open.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "npo-" & Guid.NewGuid().ToString("N"))

    Protected Sub New()
        MDirectory = Folder
        MdataDirectory = Folder & "/data"
        For Each d In {"data", "picture", "work"}
            IO.Directory.CreateDirectory(Folder & "/" & d)
        Next
        MRegkey = "Software\ManagementC.Tests"
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(MRegkey, False)
        ManagementCDataClear()
        管理モード = ""
        DataDisp = False
        MDirectoryFg = ""
        MHyoukaFName = ""
    End Sub

    ''' <summary>The program's default form instances, as its own code reaches them.</summary>
    Friend Shared ReadOnly Property Forms As Global.ManagementC.My.MyProject.MyForms
        Get
            Return Global.ManagementC.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Saves the current values under the corporation's name and returns the file.</summary>
    Protected Shared Function SaveAs(name As String) As String
        HoujinName = name
        TantouName = "山田"
        MHyoukaFName = MdataDirectory & "/" & name & ".data"
        ManagementCDataSave()
        Return MHyoukaFName
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(MRegkey, False)
        IO.Directory.SetCurrentDirectory(IO.Path.GetTempPath())
        IO.Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>
''' Answers every MessageBox opened while it lives with one result. A MessageBox is modal, so a
''' Forms timer on the test's thread finds the open dialog and closes it.
''' </summary>
Public NotInheritable Class Answer
    Implements IDisposable

    Private ReadOnly Clock As New Timer With {.Interval = 20}
    Private ReadOnly Answered As New HashSet(Of Form)
    ''' <summary>The captions of the dialogs answered, in order.</summary>
    Public ReadOnly Captions As New List(Of String)

    Public Sub New(result As DialogResult)
        AddHandler Clock.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso Not Answered.Contains(x)).ToList()
                    Answered.Add(f)
                    Captions.Add(f.Text)
                    f.DialogResult = result
                Next
            End Sub
        Clock.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
    End Sub
End Class
