''' <summary>
''' The twelve buttons of this menu share one handler, which picks a section form by the clicked
''' button's name and shows it in front. Each section form's 戻る brings this menu back and closes
''' itself.
''' </summary>
Public Class Form5
    ''' <summary>
    ''' Each button opens its section's form in front; the section's 戻る brings this menu back.
    ''' </summary>
    Private Sub Button_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click
        Dim f As Form = Nothing
        ' Button1 to Button4 open Form4, Form7, Form8 and Form9, and Button5 to Button12 open
        ' Form11 to Form18 in order.
        Select Case CType(sender, Button).Name
            Case "Button1" : f = Form4
            Case "Button2" : f = Form7
            Case "Button3" : f = Form8
            Case "Button4" : f = Form9
            Case "Button5" : f = Form11
            Case "Button6" : f = Form12
            Case "Button7" : f = Form13
            Case "Button8" : f = Form14
            Case "Button9" : f = Form15
            Case "Button10" : f = Form16
            Case "Button11" : f = Form17
            Case "Button12" : f = Form18
        End Select
        ' TopMost is set before Show so the section opens above this menu, which is itself
        ' TopMost.
        f.TopMost = True
        f.Show()
    End Sub
End Class
