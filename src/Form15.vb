''' <summary>
''' Edits section 9. TextBox1 feeds 監査情報s, the ticks feed 監査情報 and 監査情報評価点i, and the checked button
''' feeds 監査情報自己評価点i. Load sets the text and then hands the form to 区分読込, which checks the stored
''' rating and ticks the stored slots, each through the handlers below.
''' </summary>
Public Class Form15
    ' CheckBox1 から CheckBox20 の重み：正しい記述は 1、誤った記述は -1
    Private ReadOnly 重み As Integer() = {1, -1, 1, 1, -1, 1, -1, 1, -1, 1, -1, 1, -1, 1, -1, 1, -1, -1, 1, -1}

    ''' <summary>
    ''' The menu is raised to TopMost because this form is TopMost too.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form5.Show()
        Form5.TopMost = True
        Close()
    End Sub

    Private Sub Form15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMost = True
        TextBox1.Text = 監査情報s
        区分読込(Me, 監査情報, 監査情報自己評価点i)
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        監査情報s = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Boxes 3 and 4 give 2, shown as 20; ticking box 5 as well gives 1, shown as 10.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged, CheckBox7.CheckedChanged, CheckBox8.CheckedChanged, CheckBox9.CheckedChanged, CheckBox10.CheckedChanged, CheckBox11.CheckedChanged, CheckBox12.CheckedChanged, CheckBox13.CheckedChanged, CheckBox14.CheckedChanged, CheckBox15.CheckedChanged, CheckBox16.CheckedChanged, CheckBox17.CheckedChanged, CheckBox18.CheckedChanged, CheckBox19.CheckedChanged, CheckBox20.CheckedChanged
        監査情報評価点i = 区分採点(監査情報, sender, 重み, Label3)
    End Sub

    Private Sub RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged
        ' The rating is 6 minus the button's number, so RadioButton3 gives 3.
        If sender.Checked Then 監査情報自己評価点i = 区分自己評価(sender, Label4)
    End Sub
End Class
