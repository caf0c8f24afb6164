''' <summary>
''' Edits a set of shared values through one window: two free-text fields, a self-rating from 1 to
''' 5, and twenty checkboxes whose states are stored in Mokuteki(1) to Mokuteki(20). On load the
''' controls are filled from those shared values, and each later change to a control is written
''' straight back, so the form has no separate save step. A checked box stores +1 or -1, a fixed
''' sign for each box, and a cleared box stores 0. MokutekiSaiten turns the sum of those entries
''' into a score shown in Label5, which is visible only when 管理モード is "On". Button1 hands control
''' back to Form5 and closes this form.
''' </summary>
Public Class Form7


    ''' <summary>
    ''' Returns to Form5. The shared values were already written as each control changed, so closing
    ''' here loses no input.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form5.Show()
        ' Form5 is made topmost before this form, which set itself topmost on load, closes, so
        ' Form5 takes its place above other windows.
        Form5.TopMost = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Filling the controls raises their change handlers. Setting a TextBox text, a radio button or
    ''' a checkbox writes the value back to its shared variable, and a checkbox also rewrites
    ''' Mokuteki(i) and recomputes the score. A CheckedChanged handler runs only when the state
    ''' differs from the control's current state.
    ''' </summary>
    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        ' The text boxes are filled first. Their TextChanged handlers only copy the text back, so
        ' this order does not affect the rating or the score.
        TextBox1.Text = HoujinMokuteki
        TextBox2.Text = TeikanMokuteki
        ' A value outside 1 to 5 selects no radio button, so Label4 keeps whatever text it already
        ' has.
        If MokutekiJikoHiyouka = 5 Then
            RadioButton1.Checked = True
        ElseIf MokutekiJikoHiyouka = 4 Then
            RadioButton2.Checked = True
        ElseIf MokutekiJikoHiyouka = 3 Then
            RadioButton3.Checked = True
        ElseIf MokutekiJikoHiyouka = 2 Then
            RadioButton4.Checked = True
        ElseIf MokutekiJikoHiyouka = 1 Then
            RadioButton5.Checked = True
        End If

        ' Label5 holds the computed score, so it is shown only when 管理モード equals "On". The score
        ' is still calculated in either case.
        If 管理モード = "On" Then
            Label5.Visible = True
        Else
            Label5.Visible = False
        End If

        ' Either sign counts as checked here because the box's own handler then overwrites the
        ' entry with that box's fixed sign. For example, a stored 1 for box 1 becomes -1 once
        ' CheckBox1 is ticked. Any value other than -1, 0 or 1 leaves the box in its current
        ' state. The same pattern repeats for all twenty entries.
        If Mokuteki(1) = 1 Or Mokuteki(1) = -1 Then
            CheckBox1.Checked = True
        ElseIf Mokuteki(1) = 0 Then
            CheckBox1.Checked = False
        End If

        If Mokuteki(2) = 1 Or Mokuteki(2) = -1 Then
            CheckBox2.Checked = True
        ElseIf Mokuteki(2) = 0 Then
            CheckBox2.Checked = False
        End If

        If Mokuteki(3) = 1 Or Mokuteki(3) = -1 Then
            CheckBox3.Checked = True
        ElseIf Mokuteki(3) = 0 Then
            CheckBox3.Checked = False
        End If

        If Mokuteki(4) = 1 Or Mokuteki(4) = -1 Then
            CheckBox4.Checked = True
        ElseIf Mokuteki(4) = 0 Then
            CheckBox4.Checked = False
        End If

        If Mokuteki(5) = 1 Or Mokuteki(5) = -1 Then
            CheckBox5.Checked = True
        ElseIf Mokuteki(5) = 0 Then
            CheckBox5.Checked = False
        End If

        If Mokuteki(6) = 1 Or Mokuteki(6) = -1 Then
            CheckBox6.Checked = True
        ElseIf Mokuteki(6) = 0 Then
            CheckBox6.Checked = False
        End If

        If Mokuteki(7) = 1 Or Mokuteki(7) = -1 Then
            CheckBox7.Checked = True
        ElseIf Mokuteki(7) = 0 Then
            CheckBox7.Checked = False
        End If

        If Mokuteki(8) = 1 Or Mokuteki(8) = -1 Then
            CheckBox8.Checked = True
        ElseIf Mokuteki(8) = 0 Then
            CheckBox8.Checked = False
        End If

        If Mokuteki(9) = 1 Or Mokuteki(9) = -1 Then
            CheckBox9.Checked = True
        ElseIf Mokuteki(9) = 0 Then
            CheckBox9.Checked = False
        End If

        If Mokuteki(10) = 1 Or Mokuteki(10) = -1 Then
            CheckBox10.Checked = True
        ElseIf Mokuteki(10) = 0 Then
            CheckBox10.Checked = False
        End If

        If Mokuteki(11) = 1 Or Mokuteki(11) = -1 Then
            CheckBox11.Checked = True
        ElseIf Mokuteki(11) = 0 Then
            CheckBox11.Checked = False
        End If

        If Mokuteki(12) = 1 Or Mokuteki(12) = -1 Then
            CheckBox12.Checked = True
        ElseIf Mokuteki(12) = 0 Then
            CheckBox12.Checked = False
        End If

        If Mokuteki(13) = 1 Or Mokuteki(13) = -1 Then
            CheckBox13.Checked = True
        ElseIf Mokuteki(13) = 0 Then
            CheckBox13.Checked = False
        End If

        If Mokuteki(14) = 1 Or Mokuteki(14) = -1 Then
            CheckBox14.Checked = True
        ElseIf Mokuteki(14) = 0 Then
            CheckBox14.Checked = False
        End If

        If Mokuteki(15) = 1 Or Mokuteki(15) = -1 Then
            CheckBox15.Checked = True
        ElseIf Mokuteki(15) = 0 Then
            CheckBox15.Checked = False
        End If

        If Mokuteki(16) = 1 Or Mokuteki(16) = -1 Then
            CheckBox16.Checked = True
        ElseIf Mokuteki(16) = 0 Then
            CheckBox16.Checked = False
        End If

        If Mokuteki(17) = 1 Or Mokuteki(17) = -1 Then
            CheckBox17.Checked = True
        ElseIf Mokuteki(17) = 0 Then
            CheckBox17.Checked = False
        End If

        If Mokuteki(18) = 1 Or Mokuteki(18) = -1 Then
            CheckBox18.Checked = True
        ElseIf Mokuteki(18) = 0 Then
            CheckBox18.Checked = False
        End If

        If Mokuteki(19) = 1 Or Mokuteki(19) = -1 Then
            CheckBox19.Checked = True
        ElseIf Mokuteki(19) = 0 Then
            CheckBox19.Checked = False
        End If

        If Mokuteki(20) = 1 Or Mokuteki(20) = -1 Then
            CheckBox20.Checked = True
        ElseIf Mokuteki(20) = 0 Then
            CheckBox20.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Writes each keystroke back to the shared variable, so the text is kept after the form
    ''' closes.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        HoujinMokuteki = TextBox1.Text
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        TeikanMokuteki = TextBox2.Text
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires on the button that is cleared when another is chosen, so the
    ''' Checked test lets only the newly selected button write. RadioButton1 to RadioButton5 map to
    ''' 5, 4, 3, 2 and 1, the same mapping the load code uses.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            Label4.Text = "5"
            MokutekiJikoHiyouka = 5
        End If

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            Label4.Text = "4"
            MokutekiJikoHiyouka = 4
        End If

    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            Label4.Text = "3"
            MokutekiJikoHiyouka = 3
        End If

    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            Label4.Text = "2"
            MokutekiJikoHiyouka = 2
        End If

    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            Label4.Text = "1"
            MokutekiJikoHiyouka = 1
        End If

    End Sub

    ''' <summary>
    ''' The ten boxes 1, 4, 6, 7, 12, 13, 15, 17, 18 and 20 store -1 when checked, and the other ten
    ''' store +1. Each handler recomputes the score afterwards, so Label5 follows every click.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Mokuteki(1) = -1
        Else
            Mokuteki(1) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            Mokuteki(2) = 1
        Else
            Mokuteki(2) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            Mokuteki(3) = 1
        Else
            Mokuteki(3) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            Mokuteki(4) = -1
        Else
            Mokuteki(4) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            Mokuteki(5) = 1
        Else
            Mokuteki(5) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            Mokuteki(6) = -1
        Else
            Mokuteki(6) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            Mokuteki(7) = -1
        Else
            Mokuteki(7) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked = True Then
            Mokuteki(8) = 1
        Else
            Mokuteki(8) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            Mokuteki(9) = 1
        Else
            Mokuteki(9) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = True Then
            Mokuteki(10) = 1
        Else
            Mokuteki(10) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.Checked = True Then
            Mokuteki(11) = 1
        Else
            Mokuteki(11) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked = True Then
            Mokuteki(12) = -1
        Else
            Mokuteki(12) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked = True Then
            Mokuteki(13) = -1
        Else
            Mokuteki(13) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked = True Then
            Mokuteki(14) = 1
        Else
            Mokuteki(14) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked = True Then
            Mokuteki(15) = -1
        Else
            Mokuteki(15) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked = True Then
            Mokuteki(16) = 1
        Else
            Mokuteki(16) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox17.Checked = True Then
            Mokuteki(17) = -1
        Else
            Mokuteki(17) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox18.Checked = True Then
            Mokuteki(18) = -1
        Else
            Mokuteki(18) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked = True Then
            Mokuteki(19) = 1
        Else
            Mokuteki(19) = 0
        End If
        MokutekiSaiten()
    End Sub

    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked = True Then
            Mokuteki(20) = -1
        Else
            Mokuteki(20) = 0
        End If
        MokutekiSaiten()
    End Sub

    ''' <summary>
    ''' Rebuilds the score from scratch on each call instead of adjusting it, so the result depends
    ''' only on the current array contents and not on the order of clicks.
    ''' </summary>
    Private Sub MokutekiSaiten()
        MokutekiHiyouka = 0
        Dim i As Integer
        ' Index 0 is never read. Entries 1 to 20 line up with CheckBox1 to CheckBox20.
        For i = 1 To 20
            MokutekiHiyouka = MokutekiHiyouka + Mokuteki(i)
        Next
        ' Example: boxes 2 and 3 checked along with 1, 4 and 6 give 1+1-1-1-1 = -1, which is
        ' clamped to 0 here, so negative boxes can lower the score but never push it below zero.
        If MokutekiHiyouka < 0 Then
            MokutekiHiyouka = 0
        End If
        ' With only the values this form writes, the clamped sum ranges from 0 to 10, so Label5
        ' shows 0 to 100 in steps of 10. For example, boxes 2, 3 and 5 alone give 3, shown as
        ' "30".
        Label5.Text = (MokutekiHiyouka * 10).ToString
    End Sub
End Class
