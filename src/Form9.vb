''' <summary>
''' Collects a free-text note, a self-rated score from 1 to 5 and twenty checkboxes, all kept in
''' shared variables that outlive this form, with the checkboxes held in the array 組織構成 at indexes 1
''' to 20. Load copies those shared values into the controls, and from then on each control's change
''' handler writes straight back to them. Each checkbox change stores that box's fixed weight (+1 or
''' -1), or 0 when cleared, then calls 組織構成採点sub. That method totals the array into the score shown
''' in Label3, which is visible only when 管理モード$ is "On".
''' </summary>
Public Class Form9
    ''' <summary>
    ''' Form5 is made topmost before this form closes so it keeps the on-top behaviour this form set
    ''' in Load. Nothing is saved here because every handler has already written its answer into the
    ''' shared variables.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form5.Show()
        Form5.TopMost = True
        Close()
    End Sub


    ''' <summary>
    ''' Each assignment below that changes a control's state raises that control's handler, so
    ''' restored values pass through the same handlers as user input and get written back to the
    ''' shared variables.
    ''' </summary>
    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TopMost = True
        '保存ファイルが読み込まれた時処理
        TextBox1.Text = 組織構成s$

        ' Only values 1 to 5 select a button. Any other stored value, such as 0, leaves all five
        ' unchecked and Label4 unchanged.
        If 組織構成自己評価点i = 5 Then
            RadioButton1.Checked = True
        ElseIf 組織構成自己評価点i = 4 Then
            RadioButton2.Checked = True
        ElseIf 組織構成自己評価点i = 3 Then
            RadioButton3.Checked = True
        ElseIf 組織構成自己評価点i = 2 Then
            RadioButton4.Checked = True
        ElseIf 組織構成自己評価点i = 1 Then
            RadioButton5.Checked = True
        End If

        ' Only Label3's visibility depends on 管理モード$; the score is computed the same way either
        ' way.
        If 管理モード$ = "On" Then
            Label3.Visible = True '評価点明示
        Else
            Label3.Visible = False
        End If


        ' Both +1 and -1 check the box because the sign is the box's weight, not a separate
        ' answer. If the box was unchecked, the handler this raises rewrites the entry with the
        ' box's own weight; for example, a stored -1 at index 2 becomes +1.
        For i = 1 To 20
            If 組織構成(i) = 1 Or 組織構成(i) = -1 Then
                Select Case i
                    Case 1
                        CheckBox1.Checked = True
                    Case 2
                        CheckBox2.Checked = True
                    Case 3
                        CheckBox3.Checked = True
                    Case 4
                        CheckBox4.Checked = True
                    Case 5
                        CheckBox5.Checked = True
                    Case 6
                        CheckBox6.Checked = True
                    Case 7
                        CheckBox7.Checked = True
                    Case 8
                        CheckBox8.Checked = True
                    Case 9
                        CheckBox9.Checked = True
                    Case 10
                        CheckBox10.Checked = True
                    Case 11
                        CheckBox11.Checked = True
                    Case 12
                        CheckBox12.Checked = True
                    Case 13
                        CheckBox13.Checked = True
                    Case 14
                        CheckBox14.Checked = True
                    Case 15
                        CheckBox15.Checked = True
                    Case 16
                        CheckBox16.Checked = True
                    Case 17
                        CheckBox17.Checked = True
                    Case 18
                        CheckBox18.Checked = True
                    Case 19
                        CheckBox19.Checked = True
                    Case 20
                        CheckBox20.Checked = True
                End Select

            ElseIf 組織構成(i) = 0 Then
                ' A 0 clears the box, and any other value matches neither branch. Rescoring runs
                ' only when some box actually changes state, so Label3 is recomputed during Load
                ' only if a restored value differs from the box's current state.
                Select Case i
                    Case 1
                        CheckBox1.Checked = False
                    Case 2
                        CheckBox2.Checked = False
                    Case 3
                        CheckBox3.Checked = False
                    Case 4
                        CheckBox4.Checked = False
                    Case 5
                        CheckBox5.Checked = False
                    Case 6
                        CheckBox6.Checked = False
                    Case 7
                        CheckBox7.Checked = False
                    Case 8
                        CheckBox8.Checked = False
                    Case 9
                        CheckBox9.Checked = False
                    Case 10
                        CheckBox10.Checked = False
                    Case 11
                        CheckBox11.Checked = False
                    Case 12
                        CheckBox12.Checked = False
                    Case 13
                        CheckBox13.Checked = False
                    Case 14
                        CheckBox14.Checked = False
                    Case 15
                        CheckBox15.Checked = False
                    Case 16
                        CheckBox16.Checked = False
                    Case 17
                        CheckBox17.Checked = False
                    Case 18
                        CheckBox18.Checked = False
                    Case 19
                        CheckBox19.Checked = False
                    Case 20
                        CheckBox20.Checked = False
                End Select
            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs on every edit, and also when Load assigns the text, so the shared string always matches
    ''' the box without a separate save step.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        組織構成s$ = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Clicking one radio button raises this event on both the old and the new button; the Checked
    ''' test makes only the newly checked one act. Label4 and the shared self-score are always set
    ''' together.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            Label4.Text = "5"
            組織構成自己評価点i = 5
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            Label4.Text = "4"
            組織構成自己評価点i = 4
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            Label4.Text = "3"
            組織構成自己評価点i = 3
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            Label4.Text = "2"
            組織構成自己評価点i = 2
        End If
    End Sub

    ''' <summary>
    ''' The button numbers run opposite to the scores, so RadioButton5 stands for 1.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            Label4.Text = "1"
            組織構成自己評価点i = 1
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the total from all twenty entries rather than adjusting by the changed box, so it
    ''' is correct in whatever order handlers fire. Boxes 2, 3, 5, 6, 7, 10, 12, 14, 17 and 19 weigh
    ''' +1, and the other ten weigh -1. For example, with boxes 1, 2, 3 and 5 checked, the sum is
    ''' -1+1+1+1 = 2, shown as "20".
    ''' </summary>
    Private Sub 組織構成採点sub()
        組織構成評価点i = 0

        For i = 1 To 20
            組織構成評価点i = 組織構成評価点i + 組織構成(i)
        Next

        ' The clamp is written into the shared 組織構成評価点i as well as the display. With only boxes 1
        ' and 4 checked, the sum -2 becomes 0.
        If 組織構成評価点i < 0 Then
            組織構成評価点i = 0
        End If

        ' With ten +1 boxes, the clamped sum ranges from 0 to 10, so Label3 shows 0 to 100 in
        ' steps of 10.
        Label3.Text = (組織構成評価点i * 10).ToString
    End Sub

    ''' <summary>
    ''' CheckBox1 weighs -1. Each handler follows this shape: store the weight or 0, then rescore,
    ''' so Label3 follows every click.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            組織構成(1) = -1
        Else
            組織構成(1) = 0
        End If
        組織構成採点sub()
    End Sub

    ''' <summary>
    ''' CheckBox2 weighs +1; a box's weight is set only in its own handler, since Load checks the
    ''' box for either sign.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            組織構成(2) = 1
        Else
            組織構成(2) = 0
        End If
        組織構成採点sub()
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            組織構成(3) = 1
        Else
            組織構成(3) = 0
        End If
        組織構成採点sub()
    End Sub

    ''' <summary>
    ''' CheckBox4 weighs -1, so checking it lowers the total by one before the clamp.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            組織構成(4) = -1
        Else
            組織構成(4) = 0
        End If
        組織構成採点sub()
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            組織構成(5) = 1
        Else
            組織構成(5) = 0
        End If
        組織構成採点sub()
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            組織構成(6) = 1
        Else
            組織構成(6) = 0
        End If
        組織構成採点sub()
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            組織構成(7) = 1
        Else
            組織構成(7) = 0
        End If
        組織構成採点sub()
    End Sub

    ''' <summary>
    ''' CheckBox8 and CheckBox9 both weigh -1.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked = True Then
            組織構成(8) = -1
        Else
            組織構成(8) = 0
        End If
        組織構成採点sub()
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            組織構成(9) = -1
        Else
            組織構成(9) = 0
        End If
        組織構成採点sub()
    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = True Then
            組織構成(10) = 1
        Else
            組織構成(10) = 0
        End If
        組織構成採点sub()
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.Checked = True Then
            組織構成(11) = -1
        Else
            組織構成(11) = 0
        End If
        組織構成採点sub()
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked = True Then
            組織構成(12) = 1
        Else
            組織構成(12) = 0
        End If
        組織構成採点sub()
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked = True Then
            組織構成(13) = -1
        Else
            組織構成(13) = 0
        End If
        組織構成採点sub()
    End Sub

    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked = True Then
            組織構成(14) = 1
        Else
            組織構成(14) = 0
        End If
        組織構成採点sub()
    End Sub

    ''' <summary>
    ''' CheckBox15 and CheckBox16 weigh -1, while CheckBox14 and CheckBox17 on either side weigh +1.
    ''' </summary>
    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked = True Then
            組織構成(15) = -1
        Else
            組織構成(15) = 0
        End If
        組織構成採点sub()
    End Sub

    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked = True Then
            組織構成(16) = -1
        Else
            組織構成(16) = 0
        End If
        組織構成採点sub()
    End Sub

    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox17.Checked = True Then
            組織構成(17) = 1
        Else
            組織構成(17) = 0
        End If
        組織構成採点sub()
    End Sub

    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox18.Checked = True Then
            組織構成(18) = -1
        Else
            組織構成(18) = 0
        End If
        組織構成採点sub()
    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked = True Then
            組織構成(19) = 1
        Else
            組織構成(19) = 0
        End If
        組織構成採点sub()
    End Sub

    ''' <summary>
    ''' CheckBox20 is the last of the ten -1 boxes. Changing any box's sign means editing only its
    ''' handler, because both scoring and Load read the array generically.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked = True Then
            組織構成(20) = -1
        Else
            組織構成(20) = 0
        End If
        組織構成採点sub()
    End Sub
End Class
