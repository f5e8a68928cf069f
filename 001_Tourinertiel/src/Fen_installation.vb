''' <summary>
''' On a Button_new click, takes the text of UserTxtBox and PwdTxtBox and passes both strings,
''' unchanged and even when empty, to class_Protect.nouvelle_licence; the form keeps no state
''' between clicks.
''' </summary>
Public Class Fen_installation
    '****************************************************************************
    '* juin 2022
    '*
    '* V0002: 
    '* nouvelle_licence
    '*
    '* V0003: 19/09/2022
    '* Changement des class ellipseSims en classEllipseProtect
    '*
    '*****************************************************************************
    Private Sub Button_new_Click_1(sender As Object, e As EventArgs) Handles Button_new.Click
        Dim user, pwd As String

        user = UserTxtBox.Text
        pwd = PwdTxtBox.Text
        class_Protect.nouvelle_licence(user, pwd)
    End Sub
End Class
