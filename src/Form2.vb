''' <summary>
''' Edits a corporation's details held in shared fields while staying above Form1. On load it shows
''' today's date in both Japanese era and Gregorian form, sets each box's input mode and fills the
''' boxes from the shared fields. Each TextChanged handler writes its box back to its field and
''' echoes it in the status bar. Button1 checks the name and contact person, builds the .data path,
''' confirms, saves, passes the path to MRegKeySet, refreshes Form1's list, then closes this form
''' and opens Form5.
''' </summary>
Public Class Form2
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
     
        Form1.TopMost = False
        TopMost = True
        '----------------------------------------------
        Dim jpCalendar As New Globalization.CultureInfo("ja-JP", True)
        ' With JapaneseCalendar assigned, "gg" prints the era name and "yy" the year within that
        ' era instead of the Gregorian year.
        jpCalendar.DateTimeFormat.Calendar = New Globalization.JapaneseCalendar
        '----------------------------------------------
        Dim cdt As DateTime = DateTime.Now
        '　標準用の日付を表示用に代入（和暦）
        Label3.Text = cdt.ToString("ggyy年MM月dd日", jpCalendar) & "　" & cdt.ToShortDateString() & " 　［" & cdt.ToShortTimeString() & "］"
        '----------------------------------------------
        ToolStripStatusLabel1.Text = ""

        '------------------------------------------------------------------
        'Form2・Form3のコントロールは、使う時の入力モード
        TextBox1.ImeMode = ImeMode.On
        ' The reading field takes katakana, the phone number and web address fields take no IME,
        ' and the rest take IME on.
        TextBox2.ImeMode = ImeMode.Katakana
        TextBox3.ImeMode = ImeMode.On
        TextBox4.ImeMode = ImeMode.On
        TextBox5.ImeMode = ImeMode.On
        TextBox6.ImeMode = ImeMode.Off
        TextBox7.ImeMode = ImeMode.Off
        '------------------------------------------------------------------
        TextBox1.Text = HoujinName
        TextBox2.Text = HoujinNameYomi
        TextBox3.Text = DaihyoName
        TextBox4.Text = TantouName
        TextBox5.Text = TantouYaku
        TextBox6.Text = HoujinTEL
        TextBox7.Text = HoujinHP
        '------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Clicking the form puts it back above Form1, as on load.
    ''' </summary>
    Private Sub Form2_MouseClick(sender As Object, e As MouseEventArgs) Handles MyBase.MouseClick
        Form1.TopMost = False
        TopMost = True
    End Sub
    ''' <summary>
    ''' Every way of closing, including Button1, restores Form1 to the top and shows it.
    ''' </summary>
    Private Sub Form2_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Form1.TopMost = True
        Form1.Show()
    End Sub
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        '法人名
        HoujinName = TextBox1.Text
        ToolStripStatusLabel1.Text = ""
        ToolStripStatusLabel1.Text = HoujinName

    End Sub
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        '法人名フリガナ
        HoujinNameYomi = TextBox2.Text
        ToolStripStatusLabel1.Text = ""
        ToolStripStatusLabel1.Text = HoujinNameYomi
    End Sub
    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        '法人代表者名
        DaihyoName = TextBox3.Text
        ToolStripStatusLabel1.Text = ""
        ToolStripStatusLabel1.Text = "代表理事　" + DaihyoName
    End Sub
    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        '法人担当者名
        TantouName = TextBox4.Text
        ToolStripStatusLabel1.Text = ""
        ToolStripStatusLabel1.Text = "担当者　" + TantouName
    End Sub
    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        '法人担当者役職
        TantouYaku = TextBox5.Text
        ToolStripStatusLabel1.Text = ""
        ToolStripStatusLabel1.Text = "担当者　" + TantouName + " 　役職 " + TantouYaku
        Return
    End Sub
    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        '法人電話番号
        HoujinTEL = TextBox6.Text
        ToolStripStatusLabel1.Text = ""
        ToolStripStatusLabel1.Text = "法人電話番号　" + HoujinTEL
        Return
    End Sub
    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        '法人HP
        HoujinHP = TextBox7.Text
        ToolStripStatusLabel1.Text = ""
        ToolStripStatusLabel1.Text = "法人HP　" + HoujinHP
        Return
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form3.TopMost = True
        Form3.Show()
        Return
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
         '次へボタン
        If HoujinName = "" Or TantouName = "" Then
            MessageBox.Show("法人名、担当者名を登録してください。")
            Return
        End If
        ' The name becomes the file name, so it may hold no character that a file name refuses.
        If HoujinName.IndexOfAny("\/:*?""<>|".ToCharArray()) >= 0 Then
            MessageBox.Show("法人名に次の文字は使えません。" + vbCrLf + "\ / : * ? "" < > |")
            Return
        End If
        ' Any other MDirectoryFg value leaves MHyoukaFName as it was, and the confirmation then
        ' shows that earlier path.
        Select Case MDirectoryFg
            Case "新規作成"
                MHyoukaFName = MdataDirectory + "/" + HoujinName + ".data"
                ToolStripStatusLabel1.Text = ""
                ToolStripStatusLabel1.Text = "新規保存ファイル名　" + MHyoukaFName
                Dim writer As System.IO.StreamWriter
                ' AppendText keeps any existing file of the same name as it is until OK is chosen
                ' below. The file already exists even if Cancel is chosen.
                writer = System.IO.File.AppendText(MHyoukaFName)
                writer.Close()
                ' MHFName is set only when a new file is made.
                MHFName = MHyoukaFName
            Case "継続作成"
                MHyoukaFName = MdataDirectory + "/" + HoujinName + ".data"
                ToolStripStatusLabel1.Text = ""
                ToolStripStatusLabel1.Text = "継続保存ファイル名　" + MHyoukaFName
        End Select
        '------------------------------------------------------------------
        Select Case MessageBox.Show(("データを保存します。よろしいですか？" + vbCrLf) + MHyoukaFName, "確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
            Case DialogResult.OK '　OK ボタンの処理
                ManagementCDataSave()
                ' Switching to continuing mode stops a later click from treating the file as new.
                MDirectoryFg = "継続作成"
                MRegKeySet("継続ファイル", MHyoukaFName)
                Dim lData As String = ""
                Dim fileEntries As String()
                Form1.ListBox1.Items.Clear()
                fileEntries = System.IO.Directory.GetFiles(MDirectory + "/data")
                For Each lData In fileEntries
                    ' Each backslash becomes "/", so "C:\app\data\x.data" is listed as
                    ' "C:/app/data/x.data", matching the "/"-joined paths built above.
                    lData = lData.Replace("\", "/")
                    Form1.ListBox1.Items.Add(lData)
                Next lData
                '--------------------------------------------
            Case DialogResult.Cancel
                Return
        End Select
        ' Closing runs Form2_Closing, which sets Form1 TopMost. Form5 is set TopMost afterwards,
        ' so it opens above Form1.
        Me.Close()
        Form5.TopMost = True
        Form5.Show()
    End Sub
End Class
