''' <summary>
''' Checks that showing Form1 lists the file recorded under the 継続ファイル key and reopens it, setting
''' the name, file path and directory flag. When that file has been deleted, nothing is listed and
''' the fields stay empty.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartListsTheFilesAndReopensTheRecordedFile()
        Dim file = SaveAs("さくら")
        MRegKeySet("継続ファイル", file)
        ManagementCDataClear()
        Forms.Form1.Show()
        Assert.Equal({file}, Forms.Form1.ListBox1.Items.Cast(Of String)())
        Assert.Equal("さくら", HoujinName)
        Assert.Equal(file, MHyoukaFName)
        Assert.Equal("継続作成", MDirectoryFg)
    End Sub

    <Fact>
    Public Sub StartOpensNothingWhenTheRecordedFileIsGone()
        Dim file = SaveAs("さくら")
        MRegKeySet("継続ファイル", file)
        IO.File.Delete(file)
        ManagementCDataClear()
        ' The path is reset so that an empty value after Show proves nothing was reopened.
        MHyoukaFName = ""
        Forms.Form1.Show()
        Assert.Empty(Forms.Form1.ListBox1.Items)
        Assert.Equal("", HoujinName)
        Assert.Equal("", MHyoukaFName)
    End Sub
End Class
