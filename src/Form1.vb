Public Class Form1
    ''' <summary>
    ''' Prepares the working folders, lists the saved files and reopens the file recorded in the
    ''' registry, if it still exists.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MdirSet()
        ListBox1.Items.Clear()
        For Each lData As String In System.IO.Directory.GetFiles(MDirectory + "/data")
            ListBox1.Items.Add(lData.Replace("\", "/"))
        Next lData
        ' MRegKeyLoad gives "" without the subkey and "Nothing" without the value.
        Dim lFile As String = MRegKeyLoad("継続ファイル")
        If lFile <> "" AndAlso lFile <> "Nothing" AndAlso System.IO.File.Exists(lFile) Then
            MHyoukaFName = lFile
            MDirectoryFg = "継続作成"
            ManagementCDataLoad(MHyoukaFName)
        End If
    End Sub

    '新規作成
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ManagementCDataClear()
        MDirectoryFg = "新規作成"
        Form2.Show()
    End Sub

    '継続作成：ListBox1 で選んだファイルを読み込む
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If ListBox1.SelectedItem Is Nothing Then Return
        ManagementCDataClear()
        MHyoukaFName = ListBox1.SelectedItem.ToString
        MDirectoryFg = "継続作成"
        ManagementCDataLoad(MHyoukaFName)
        Form2.Show()
    End Sub

    '終了
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        AppEnd()
    End Sub
End Class
