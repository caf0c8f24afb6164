''' <summary>
''' The nine section forms made like Form9. In every one of them statements 1 and 3 are right and
''' statement 2 is wrong.
''' </summary>
Public Class SectionTests
    Inherits ProgramTest

    ''' <summary>
    ''' Resolves the Module1 type through Form1's assembly so the tests can read and write its
    ''' shared fields by name through reflection.
    ''' </summary>
    Private Shared ReadOnly Values As Type = GetType(Global.ManagementC.Form1).Assembly.GetType("ManagementC.Module1")

    Private Shared Function Value(name As String) As Object
        ' GetValue takes Nothing because the fields are shared; a misspelled name makes GetField
        ' return Nothing and the call throw.
        Return Values.GetField(name).GetValue(Nothing)
    End Function

    ''' <summary>
    ''' Each row names the Form5 button, the form it opens, the comma-separated text fields shown in
    ''' TextBox1, TextBox2 and so on in order, the array behind the twenty check boxes, the score
    ''' field and the self-rating field.
    ''' </summary>
    <Theory>
    <InlineData("Button3", "Form8", "活動種類s,実施事業s", "事業組立評価", "事業組立評価点i", "事業組立自己評価点i")>
    <InlineData("Button5", "Form11", "組織組立s", "組織組立", "組織組立評価点i", "組織組立自己評価点i")>
    <InlineData("Button6", "Form12", "マネジメントs", "マネジメント", "マネジメント評価点i", "マネジメント自己評価点i")>
    <InlineData("Button7", "Form13", "ロジックモデルs", "ロジックモデル", "ロジックモデル評価点i", "ロジックモデル自己評価点i")>
    <InlineData("Button8", "Form14", "ビジネスモデルs", "ビジネスモデル", "ビジネスモデル評価点i", "ビジネスモデル自己評価点i")>
    <InlineData("Button9", "Form15", "監査情報s", "監査情報", "監査情報評価点i", "監査情報自己評価点i")>
    <InlineData("Button10", "Form16", "改善改革s", "改善改革", "改善改革評価点i", "改善改革自己評価点i")>
    <InlineData("Button11", "Form17", "内部外部評価s", "内部外部評価", "内部外部評価点i", "内部外部自己評価点i")>
    <InlineData("Button12", "Form18", "評価s", "評価", "評価点i", "自己評価点i")>
    Public Sub SectionShowsTheLoadedFileAndScoresTicks(button As String, name As String, texts As String, list As String, score As String, rating As String)
        Dim textNames = texts.Split(","c)
        For Each t In textNames
            ' Two-line values confirm that line breaks survive the save and reload.
            Values.GetField(t).SetValue(Nothing, t & vbCrLf & "二行目")
        Next
        ' Element 1 is set to 1, so after loading, CheckBox1 should be the only box ticked.
        CType(Value(list), Integer())(1) = 1
        Values.GetField(rating).SetValue(Nothing, 3)
        Dim file = SaveAs("さくら")
        ' Clearing before loading makes the form show the file's values rather than ones left in
        ' memory.
        ManagementCDataClear()
        ManagementCDataLoad(file)

        Forms.Form5.Show()
        CType(Forms.Form5.Controls(button), Button).PerformClick()
        ' The opened form is found by its name in Application.OpenForms.
        Dim f = Application.OpenForms(name)
        For i = 0 To textNames.Length - 1
            Assert.Equal(textNames(i) & vbCrLf & "二行目", f.Controls("TextBox" & (i + 1)).Text)
        Next
        Dim box = Function(i As Integer) CType(f.Controls("CheckBox" & i), CheckBox)
        Assert.Equal({1}, Enumerable.Range(1, 20).Where(Function(i) box(i).Checked))
        ' A rating of 3 appears as RadioButton3 checked.
        Assert.True(CType(f.Controls("GroupBox1").Controls("RadioButton3"), RadioButton).Checked)
        Assert.False(f.Controls("Label3").Visible)

        ' With boxes 1, 2 and 3 ticked, Label3 reads "10" and the score field reads 1.
        box(2).Checked = True
        box(3).Checked = True
        Assert.Equal("10", f.Controls("Label3").Text)
        Assert.Equal(1, Value(score))
        ' Only box 2 stays ticked, giving "0" and 0, and array elements 1 to 3 become 0, -1, 0.
        box(1).Checked = False
        box(3).Checked = False
        Assert.Equal("0", f.Controls("Label3").Text)
        Assert.Equal(0, Value(score))
        Assert.Equal({0, -1, 0}, CType(Value(list), Integer()).Skip(1).Take(3))
        ' Choosing RadioButton1 stores 5 in the rating field.
        CType(f.Controls("GroupBox1").Controls("RadioButton1"), RadioButton).Checked = True
        Assert.Equal(5, Value(rating))
    End Sub

    <Fact>
    Public Sub ManagementModeListsASectionsCaptionsAndShowsItsScore()
        管理モード = "On"
        ビジネスモデル(2) = -1
        ManagementCDataLoad(SaveAs("さくら"))
        Assert.True(Forms.Form6.Visible)
        Dim items = Forms.Form6.ListBox2.Items.Cast(Of Object)().Select(Function(x) x.ToString()).ToList()
        For i = 1 To 20
            Assert.Contains(If(i = 2, "-1 ", "0 ") & Forms.Form14.Controls("CheckBox" & i).Text, items)
        Next
        Forms.Form14.Show()
        ' Unlike in the test above, Label3 is visible in management mode.
        Assert.True(Forms.Form14.Label3.Visible)
    End Sub
End Class
