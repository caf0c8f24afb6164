''' <summary>
''' Runs whole user paths against the program's default forms and the shared values of Module1.
''' ProgramTest gives each test a fresh folder and registry subkey. Answer replies to each dialog a
''' step opens, so buttons that ask for confirmation can be clicked without a person.
''' </summary>
Public Class AssessmentTests
    Inherits ProgramTest

    <Fact>
    Public Sub NewAssessmentIsSavedRecordedAndListed()
        ' The file already exists before Form1 loads, so Form1_Load lists it, and the later save
        ' overwrites it.
        Dim file = SaveAs("さくら")
        Dim earlier = IO.File.ReadAllText(file)
        Forms.Form1.Show()
        Forms.Form1.Button1.PerformClick()
        Forms.Form2.TextBox1.Text = "さくら"
        Forms.Form2.TextBox4.Text = "山田"
        Forms.Form2.TextBox6.Text = "03-1234-5678"
        ' Cancel leaves the earlier file of the same name as it was.
        Using New Answer(DialogResult.Cancel)
            Forms.Form2.Button1.PerformClick()
        End Using
        Assert.Equal(earlier, IO.File.ReadAllText(file))
        ' OK lets the save go ahead; the test then expects the file, the registry entry under
        ' 継続ファイル, the list and the menu to have changed.
        Using New Answer(DialogResult.OK)
            Forms.Form2.Button1.PerformClick()
        End Using
        ' The test reads the file as lines of the form "[key]value".
        Assert.Contains("[法人TEL]03-1234-5678", IO.File.ReadAllLines(file))
        Assert.Equal(file, MRegKeyLoad("継続ファイル"))
        Assert.Equal({file}, Forms.Form1.ListBox1.Items.Cast(Of String)())
        Assert.True(Forms.Form5.Visible)
    End Sub

    <Fact>
    Public Sub ContinuingAChosenFileBringsItsValuesBack()
        ' One text and one tick of section 1 are saved, then cleared, so only loading can bring
        ' them back.
        HoujinShimei = "地域の子どもを支える"
        Mhyouka(3) = 1
        Dim file = SaveAs("さくら")
        ManagementCDataClear()
        Forms.Form1.Show()
        ' Button2 loads whatever path ListBox1 holds, so selecting the returned path picks this
        ' file.
        Forms.Form1.ListBox1.SelectedItem = file
        Forms.Form1.Button2.PerformClick()
        Assert.Equal("さくら", Forms.Form2.TextBox1.Text)
        Assert.Equal("山田", Forms.Form2.TextBox4.Text)
        Forms.Form4.Show()
        Assert.Equal("地域の子どもを支える", Forms.Form4.TextBox1.Text)
        ' Slot 3 holds 1, so showing Form4 ticks its box 3.
        Assert.True(Forms.Form4.CheckBox3.Checked)
    End Sub

    <Fact>
    Public Sub AnsweringSectionsOneTwoAndFourScoresTicksAndStoresTheRating()
        Forms.Form4.Show()
        Forms.Form4.CheckBox1.Checked = True
        Forms.Form4.CheckBox2.Checked = True
        Forms.Form4.CheckBox6.Checked = True
        Forms.Form4.RadioButton2.Checked = True
        ' Boxes 1 and 6 weigh 1 and box 2 weighs -1, so the score is 1 and the label shows ten
        ' times it.
        Assert.Equal("10", Forms.Form4.Label3.Text)
        Assert.Equal(1, HoujinShimeiHiyouka)
        Assert.Equal(4, ShimeiJikoHiyouka)

        Forms.Form7.Show()
        Forms.Form7.CheckBox2.Checked = True
        Forms.Form7.CheckBox3.Checked = True
        Forms.Form7.RadioButton1.Checked = True
        ' Two ticks worth 1 each give 2, so Form7's Label5 shows 20.
        Assert.Equal("20", Forms.Form7.Label5.Text)
        Assert.Equal(2, MokutekiHiyouka)
        Assert.Equal(5, MokutekiJikoHiyouka)

        Forms.Form9.Show()
        Forms.Form9.CheckBox2.Checked = True
        Forms.Form9.CheckBox1.Checked = True
        Forms.Form9.CheckBox4.Checked = True
        Forms.Form9.RadioButton5.Checked = True
        ' Slots 1, 2 and 4 hold 1, -1 and -1, so the sum is -1, which is floored to 0 and shows 0.
        Assert.Equal("0", Forms.Form9.Label3.Text)
        Assert.Equal(0, 組織構成評価点i)
        Assert.Equal({-1, 1, 0, -1}, 組織構成.Skip(1).Take(4))
        Assert.Equal(1, 組織構成自己評価点i)
    End Sub

    <Fact>
    Public Sub ReadMeAndTheManagementModeSwitch()
        Forms.Form3.Show()
        Assert.Contains("管理モード", Forms.Form3.TextBox1.Text)
        Assert.Equal("管理　Off", Forms.Form3.Button2.Text)
        Using New Answer(DialogResult.OK)
            Forms.Form3.Button2.PerformClick()
        End Using
        Assert.Equal("On", 管理モード)
        Assert.True(DataDisp)
        Assert.True(Forms.Form6.Visible)
        ' Cancel must leave the mode as it was.
        Using New Answer(DialogResult.Cancel)
            Forms.Form3.Button2.PerformClick()
        End Using
        Assert.Equal("On", 管理モード)
        Using New Answer(DialogResult.OK)
            Forms.Form3.Button2.PerformClick()
        End Using
        Assert.Equal("Off", 管理モード)
        Assert.False(DataDisp)
        Assert.Equal("管理　Off", Forms.Form3.Button2.Text)
    End Sub

    ''' <summary>Sets every value the file holds, saves, clears and loads them back.</summary>
    <Fact>
    Public Sub SaveAndLoadKeepEveryValue()
        ' These eight fields are not written to the file and are left out of the round trip.
        Dim notSaved = {"MRegkey", "MDirectory", "MdataDirectory", "MDirectoryFg", "MHyoukaFName", "MHFName", "管理モード", "DataDisp"}
        Dim corporate = {"HoujinName", "HoujinNameYomi", "DaihyoName", "TantouName", "TantouYaku", "HoujinTEL", "HoujinHP"}
        Dim fields = GetType(Global.ManagementC.Form1).Assembly.GetType("ManagementC.Module1").GetFields().Where(Function(f) Not notSaved.Contains(f.Name)).ToList()
        Dim expected As New Dictionary(Of String, Object)
        Dim n = 0
        For Each f In fields
            n += 1
            If f.FieldType Is GetType(String) Then
                ' Corporate fields get a single line; the other texts get a second line, so line
                ' breaks must survive the file.
                f.SetValue(Nothing, f.Name & If(corporate.Contains(f.Name), "", vbCrLf & "二行目"))
                ' Mono's text box gives a line break as vbLf alone; it comes back as vbCrLf.
                If f.Name = "評価s" Then f.SetValue(Nothing, f.Name & vbLf & "二行目")
            ElseIf f.FieldType Is GetType(Integer) Then
                ' n counts every field, strings included, so each integer gets a different value.
                f.SetValue(Nothing, n)
            Else
                Dim list = CType(f.GetValue(Nothing), Integer())
                For i = 1 To 20
                    ' Each slot cycles through -1, 0 and 1; with n = 5, slots 1, 2 and 3 get -1, 0
                    ' and 1.
                    list(i) = (i + n) Mod 3 - 1
                Next
                f.SetValue(Nothing, list.Clone())
            End If
            expected(f.Name) = If(f.Name = "評価s", f.Name & vbCrLf & "二行目", f.GetValue(Nothing))
        Next
        MHyoukaFName = Folder & "/data/all.data"
        ManagementCDataSave()
        ManagementCDataClear()
        ManagementCDataLoad(MHyoukaFName)
        ' Seven corporate fields, 4 + 5 + 5 for sections 1 to 3, and 4 for each of sections 4 to
        ' 12 give 7 + 14 + 36 = 57, so a new Module1 field must either be saved or be added to
        ' notSaved.
        Assert.Equal(57, fields.Count)
        For Each f In fields
            Assert.Equal(expected(f.Name), f.GetValue(Nothing))
        Next
    End Sub

    <Fact>
    Public Sub AppEndSavesAndRecordsOnlyOnYes()
        Dim file = SaveAs("さくら")
        HoujinTEL = "03-1111-2222"
        ' No must neither write the file nor create the registry entry, which reads back as "".
        Using New Answer(DialogResult.No)
            AppEnd()
        End Using
        Assert.DoesNotContain("[法人TEL]03-1111-2222", IO.File.ReadAllLines(file))
        Assert.Equal("", MRegKeyLoad("継続ファイル"))
        Using New Answer(DialogResult.Yes)
            AppEnd()
        End Using
        ' Application.Exit leaves a quit message queued; taken off here, it ends no later dialog.
        Application.DoEvents()
        Assert.Contains("[法人TEL]03-1111-2222", IO.File.ReadAllLines(file))
        Assert.Equal(file, MRegKeyLoad("継続ファイル"))
    End Sub

    <Fact>
    Public Sub MailCheckAndRadians()
        ' Without a dot after the at sign the address is refused.
        Assert.Equal("Ok", MailInChck("info@npo-sakura.jp"))
        Assert.Equal("No", MailInChck("info@npo-sakura"))
        ' 180 degrees must be exactly π.
        Assert.Equal(Math.PI, GetRadian(180))
    End Sub
End Class
