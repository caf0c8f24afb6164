''' <summary>
''' Checks the paths that stop or change nothing. A refused Form2 save writes no file and opens no
''' menu, a missing file leaves the loaded values as they were, and a stored rating outside 1 to 5
''' checks no radio button.
''' </summary>
Public Class ErrorPathTests
    Inherits ProgramTest

    <Theory>
    <InlineData("", "山田")>
    <InlineData("さくら", "")>
    Public Sub Form2RefusesAnEmptyNameOrContact(name As String, contact As String)
        ' Form2 is tested in new mode, so no file is loaded first.
        MDirectoryFg = "新規作成"
        Forms.Form2.Show()
        Forms.Form2.TextBox1.Text = name
        Forms.Form2.TextBox4.Text = contact
        Using notice = New Answer(DialogResult.OK)
            Forms.Form2.Button1.PerformClick()
            ' Exactly one notice is shown for the empty field.
            Assert.Single(notice.Captions)
        End Using
        Assert.Empty(IO.Directory.GetFiles(MdataDirectory))
        Assert.True(Forms.Form2.Visible)
        ' The menu is never opened when the save is refused.
        Assert.Null(Application.OpenForms("Form5"))
    End Sub

    <Fact>
    Public Sub LoadingAMissingFileChangesNothing()
        HoujinName = "さくら"
        Using notice = New Answer(DialogResult.OK)
            ManagementCDataLoad(MdataDirectory & "/none.data")
            ' The test expects two dialogs, 通知 and then Err:DataLoad.
            Assert.Equal({"通知", "Err:DataLoad"}, notice.Captions)
        End Using
        Assert.Equal("さくら", HoujinName)
    End Sub

    <Fact>
    Public Sub ARatingOutsideOneToFiveChecksNoButton()
        組織構成自己評価点i = 7
        マネジメント自己評価点i = 0
        ' Loading checks no button for 7 or 0, so no handler runs and both values stay as stored.
        Forms.Form9.Show()
        Forms.Form12.Show()
        For Each f As Form In {Forms.Form9, Forms.Form12}
            Dim group = f.Controls("GroupBox1")
            Assert.DoesNotContain(group.Controls.OfType(Of RadioButton)(), Function(r) r.Checked)
            ' With no button checked, Label4 keeps the text ０.
            Assert.Equal("０", group.Controls("Label4").Text)
        Next
        Assert.Equal(7, 組織構成自己評価点i)
        Assert.Equal(0, マネジメント自己評価点i)
    End Sub
End Class
