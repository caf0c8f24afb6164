''' <summary>
''' Shared by the section forms 3 and 5 to 12 (Form8, Form11 to Form18), which work as Form9 does:
''' restoring a section on Load, scoring its twenty ticks and taking its self-rating.
''' </summary>
Module Module3
    ''' <summary>
    ''' Checks the stored self-rating (RadioButton1 is 5, RadioButton5 is 1; a value outside 1 to 5
    ''' checks none), shows Label3 only when 管理モード is "On", and ticks each box whose slot holds
    ''' 1 or -1. Ticking raises the box's CheckedChanged, which rescores.
    ''' </summary>
    Public Sub 区分読込(f As Form, リスト() As Integer, 自己評価点 As Integer)
        If 自己評価点 >= 1 And 自己評価点 <= 5 Then
            CType(f.Controls("GroupBox1").Controls("RadioButton" & (6 - 自己評価点)), RadioButton).Checked = True
        End If
        f.Controls("Label3").Visible = (管理モード = "On")
        For i = 1 To 20
            Dim box = CType(f.Controls("CheckBox" & i), CheckBox)
            If リスト(i) = 1 Or リスト(i) = -1 Then
                box.Checked = True
            ElseIf リスト(i) = 0 Then
                box.Checked = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Stores the box's weight in its slot when ticked and 0 when not, then returns the sum of slots
    ''' 1 to 20 floored at 0, and shows it times ten in the score label, as 組織構成採点sub does.
    ''' </summary>
    Public Function 区分採点(リスト() As Integer, box As CheckBox, 重み() As Integer, 点表示 As Label) As Integer
        Dim i = CInt(box.Name.Substring("CheckBox".Length))
        リスト(i) = If(box.Checked, 重み(i - 1), 0)
        Dim 点 = 0
        For j = 1 To 20
            点 += リスト(j)
        Next
        If 点 < 0 Then 点 = 0
        点表示.Text = (点 * 10).ToString
        Return 点
    End Function

    ''' <summary>
    ''' The rating of a checked radio button, RadioButton1 5 down to RadioButton5 1, shown in Label4.
    ''' </summary>
    Public Function 区分自己評価(button As RadioButton, 評価表示 As Label) As Integer
        Dim 点 = 6 - CInt(button.Name.Substring("RadioButton".Length))
        評価表示.Text = 点.ToString
        Return 点
    End Function
End Module
