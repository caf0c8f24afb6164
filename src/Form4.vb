''' <summary>
''' Edits a twenty-item checklist and a 1-to-5 self-rating, keeping both in Mhyouka, HoujinShimei
''' and ShimeiJikoHiyouka, which are declared outside this class so their values outlive the form.
''' Load copies those variables into the controls, and from then on each control's change handler
''' writes straight back to them. Every checkbox handler stores a signed value or 0 in its own
''' Mhyouka slot and then calls Saiten, which re-totals all twenty slots into the score on Label3.
''' Label3 is shown only when 管理モード is "On", and Button1 passes control to Form5 and closes this
''' form.
''' </summary>
Public Class Form4
    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        ' Both score labels start at "0". Label3 changes only when a checkbox handler runs Saiten,
        ' and Label5 only when a radio button becomes checked.
        Label3.Text = "0"
        Label5.Text = "0"
        ' Clearing all five radio buttons first means that if ShimeiJikoHiyouka is outside 1 to 5,
        ' none stays selected and Label5 keeps "0". Unchecking raises CheckedChanged, but those
        ' handlers act only on a checked button.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False

        ' A stored 1 or -1 both mean the item is ticked. When this assignment changes Checked,
        ' CheckedChanged fires, so the handler rewrites the slot with that box's own sign and
        ' calls Saiten. Any value other than -1, 0 or 1 leaves the box as it is.
        If Mhyouka(1) = 1 Or Mhyouka(1) = -1 Then
            CheckBox1.Checked = True
        ElseIf Mhyouka(1) = 0 Then
            CheckBox1.Checked = False
        End If

        If Mhyouka(2) = 1 Or Mhyouka(2) = -1 Then
            CheckBox2.Checked = True
        ElseIf Mhyouka(2) = 0 Then
            CheckBox2.Checked = False
        End If

        If Mhyouka(3) = 1 Or Mhyouka(3) = -1 Then
            CheckBox3.Checked = True
        ElseIf Mhyouka(3) = 0 Then
            CheckBox3.Checked = False
        End If

        If Mhyouka(4) = 1 Or Mhyouka(4) = -1 Then
            CheckBox4.Checked = True
        ElseIf Mhyouka(4) = 0 Then
            CheckBox4.Checked = False
        End If

        If Mhyouka(5) = 1 Or Mhyouka(5) = -1 Then
            CheckBox5.Checked = True
        ElseIf Mhyouka(5) = 0 Then
            CheckBox5.Checked = False
        End If

        If Mhyouka(6) = 1 Or Mhyouka(6) = -1 Then
            CheckBox6.Checked = True
        ElseIf Mhyouka(6) = 0 Then
            CheckBox6.Checked = False
        End If

        If Mhyouka(7) = 1 Or Mhyouka(7) = -1 Then
            CheckBox7.Checked = True
        ElseIf Mhyouka(7) = 0 Then
            CheckBox7.Checked = False
        End If

        If Mhyouka(8) = 1 Or Mhyouka(8) = -1 Then
            CheckBox8.Checked = True
        ElseIf Mhyouka(8) = 0 Then
            CheckBox8.Checked = False
        End If

        If Mhyouka(9) = 1 Or Mhyouka(9) = -1 Then
            CheckBox9.Checked = True
        ElseIf Mhyouka(9) = 0 Then
            CheckBox9.Checked = False
        End If

        If Mhyouka(10) = 1 Or Mhyouka(10) = -1 Then
            CheckBox10.Checked = True
        ElseIf Mhyouka(10) = 0 Then
            CheckBox10.Checked = False
        End If

        If Mhyouka(11) = 1 Or Mhyouka(11) = -1 Then
            CheckBox11.Checked = True
        ElseIf Mhyouka(11) = 0 Then
            CheckBox11.Checked = False
        End If

        If Mhyouka(12) = 1 Or Mhyouka(12) = -1 Then
            CheckBox12.Checked = True
        ElseIf Mhyouka(12) = 0 Then
            CheckBox12.Checked = False
        End If

        If Mhyouka(13) = 1 Or Mhyouka(13) = -1 Then
            CheckBox13.Checked = True
        ElseIf Mhyouka(13) = 0 Then
            CheckBox13.Checked = False
        End If

        If Mhyouka(14) = 1 Or Mhyouka(14) = -1 Then
            CheckBox14.Checked = True
        ElseIf Mhyouka(14) = 0 Then
            CheckBox14.Checked = False
        End If

        If Mhyouka(15) = 1 Or Mhyouka(15) = -1 Then
            CheckBox15.Checked = True
        ElseIf Mhyouka(15) = 0 Then
            CheckBox15.Checked = False
        End If

        If Mhyouka(16) = 1 Or Mhyouka(16) = -1 Then
            CheckBox16.Checked = True
        ElseIf Mhyouka(16) = 0 Then
            CheckBox16.Checked = False
        End If

        If Mhyouka(17) = 1 Or Mhyouka(17) = -1 Then
            CheckBox17.Checked = True
        ElseIf Mhyouka(17) = 0 Then
            CheckBox17.Checked = False
        End If

        If Mhyouka(18) = 1 Or Mhyouka(18) = -1 Then
            CheckBox18.Checked = True
        ElseIf Mhyouka(18) = 0 Then
            CheckBox18.Checked = False
        End If

        If Mhyouka(19) = 1 Or Mhyouka(19) = -1 Then
            CheckBox19.Checked = True
        ElseIf Mhyouka(19) = 0 Then
            CheckBox19.Checked = False
        End If

        If Mhyouka(20) = 1 Or Mhyouka(20) = -1 Then
            CheckBox20.Checked = True
        ElseIf Mhyouka(20) = 0 Then
            CheckBox20.Checked = False
        End If

        ' This raises TextChanged, which copies the same text back into HoujinShimei.
        TextBox1.Text = HoujinShimei

        ' The mapping is reversed: RadioButton1 stands for 5 and RadioButton5 for 1. Checking a
        ' button runs its handler, which sets Label5 to the digit and stores the same value again.
        If ShimeiJikoHiyouka = 1 Then
            RadioButton5.Checked = True
        ElseIf ShimeiJikoHiyouka = 2 Then
            RadioButton4.Checked = True
        ElseIf ShimeiJikoHiyouka = 3 Then
            RadioButton3.Checked = True
        ElseIf ShimeiJikoHiyouka = 4 Then
            RadioButton2.Checked = True
        ElseIf ShimeiJikoHiyouka = 5 Then
            RadioButton1.Checked = True
        End If

        ' Only the exact string "On" shows the checklist score; any other value hides it.
        If 管理モード = "On" Then
            Label3.Visible = True
        Else
            Label3.Visible = False
        End If

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Copying on every change keeps HoujinShimei current, so nothing more has to be saved when
        ' Button1 closes the form.
        HoujinShimei = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Items 1 to 5, 14 to 16, 19 and 20 store +1 when ticked, and items 6 to 13, 17 and 18 store
    ''' -1. Unticking stores 0. The twenty boxes must match the 1-to-20 loop in Saiten and the
    ''' checks in Load.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            Mhyouka(1) = 1
        Else
            Mhyouka(1) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            Mhyouka(2) = 1
        Else
            Mhyouka(2) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked Then
            Mhyouka(3) = 1
        Else
            Mhyouka(3) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            Mhyouka(4) = 1
        Else
            Mhyouka(4) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked Then
            Mhyouka(5) = 1
        Else
            Mhyouka(5) = 0
        End If
        Saiten()
    End Sub

    ''' <summary>
    ''' From here through CheckBox13, a tick stores -1, so these items lower the total.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked Then
            Mhyouka(6) = -1
        Else
            Mhyouka(6) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked Then
            Mhyouka(7) = -1
        Else
            Mhyouka(7) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked Then
            Mhyouka(8) = -1
        Else
            Mhyouka(8) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked Then
            Mhyouka(9) = -1
        Else
            Mhyouka(9) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked Then
            Mhyouka(10) = -1
        Else
            Mhyouka(10) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.Checked Then
            Mhyouka(11) = -1
        Else
            Mhyouka(11) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked Then
            Mhyouka(12) = -1
        Else
            Mhyouka(12) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked Then
            Mhyouka(13) = -1
        Else
            Mhyouka(13) = 0
        End If
        Saiten()
    End Sub

    ''' <summary>
    ''' Items 14 to 16 store +1 again.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked Then
            Mhyouka(14) = 1
        Else
            Mhyouka(14) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked Then
            Mhyouka(15) = 1
        Else
            Mhyouka(15) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked Then
            Mhyouka(16) = 1
        Else
            Mhyouka(16) = 0
        End If
        Saiten()
    End Sub

    ''' <summary>
    ''' Items 17 and 18 store -1.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox17.Checked Then
            Mhyouka(17) = -1
        Else
            Mhyouka(17) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox18.Checked Then
            Mhyouka(18) = -1
        Else
            Mhyouka(18) = 0
        End If
        Saiten()
    End Sub

    ''' <summary>
    ''' Items 19 and 20 store +1.
    ''' </summary>
    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked Then
            Mhyouka(19) = 1
        Else
            Mhyouka(19) = 0
        End If
        Saiten()
    End Sub

    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked Then
            Mhyouka(20) = 1
        Else
            Mhyouka(20) = 0
        End If
        Saiten()
    End Sub

    ''' <summary>
    ''' Rebuilds the total from scratch on each call instead of adjusting it by the one box that
    ''' changed. This keeps it correct however the slots were set, including the rewrites made
    ''' during Load. For example, with boxes 1, 2 and 6 ticked the sum is 1 + 1 - 1 = 1, and Label3
    ''' shows "10".
    ''' </summary>
    Private Sub Saiten()
        HoujinShimeiHiyouka = 0
        For ix As Integer = 1 To 20
            HoujinShimeiHiyouka += Mhyouka(ix)
        Next
        ' Negative items can outweigh positive ones. For example, with only boxes 6 and 7 ticked
        ' the sum is -2, which is clamped to 0 so the displayed score never drops below "0".
        If HoujinShimeiHiyouka < 0 Then
            HoujinShimeiHiyouka = 0
        End If
        ' Ten slots can hold +1, so after the clamp the displayed value runs from 0 to 100 in
        ' steps of 10.
        Label3.Text = (HoujinShimeiHiyouka * 10).ToString
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Label3.Visible = True
        Saiten()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Form5 is shown and made TopMost before this form closes, matching the TopMost setting
        ' this form gives itself in Load.
        Form5.Show()
        Form5.TopMost = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' The button being unchecked also raises CheckedChanged but is ignored here. As a result,
    ''' Label5 and ShimeiJikoHiyouka follow only the button that is selected.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            Label5.Text = "5"
            ShimeiJikoHiyouka = 5
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            Label5.Text = "4"
            ShimeiJikoHiyouka = 4
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then
            Label5.Text = "3"
            ShimeiJikoHiyouka = 3
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked Then
            Label5.Text = "2"
            ShimeiJikoHiyouka = 2
        End If
    End Sub

    ''' <summary>
    ''' RadioButton5 is the lowest rating, storing 1.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then
            Label5.Text = "1"
            ShimeiJikoHiyouka = 1
        End If
    End Sub


End Class
