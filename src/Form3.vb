''' <summary>
''' Form with two buttons: Button1 shows Form2 on top and closes this form, and Button2 toggles the
''' shared 管理モード flag between "On" and "Off" after an OK/Cancel confirmation. Each toggle keeps
''' Button2's caption, DataDisp and Form6's visibility in step with the mode.
''' </summary>
Public Class Form3

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form2.TopMost = True
        Form2.Show()
        Me.Close()

    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If 管理モード = "On" Then
            Button2.Text = "管理　On"
        Else
            管理モード = "Off"
            Button2.Text = "管理　Off"
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim D As DialogResult
        ' The question is asked before the mode is read. OK flips the mode, and Cancel restates
        ' the current mode and its Form6 and DataDisp state.
        D = MessageBox.Show("管理モードを変更しますか？" & vbCrLf & MHyoukaFName, "確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
        If 管理モード = "Off" Then
            Select Case D
                Case System.Windows.Forms.DialogResult.OK
                    管理モード = "On"
                    Button2.Text = "管理　On"
                    Form6.Show()
                    DataDisp = True
                    Exit Sub
                Case System.Windows.Forms.DialogResult.Cancel
                    管理モード = "Off"
                    Button2.Text = "管理　Off"
                    DataDisp = False
                    Form6.Close()
            End Select
        ElseIf 管理モード = "On" Then
            Select Case D
                Case System.Windows.Forms.DialogResult.OK
                    管理モード = "Off"
                    Button2.Text = "管理　Off"
                    DataDisp = False
                    Form6.Close()
                Case System.Windows.Forms.DialogResult.Cancel
                    管理モード = "On"
                    Button2.Text = "管理　On"
                    DataDisp = True
                    Form6.Show()
                    Exit Sub
            End Select
        End If
        ' Only the OK-from-On and Cancel-from-Off paths reach here, and this re-syncs the caption
        ' with the mode.
        If 管理モード = "On" Then
            Button2.Text = "管理　On"
        Else
            管理モード = "Off"
            Button2.Text = "管理　Off"
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
