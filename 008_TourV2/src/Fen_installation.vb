''' <summary>
''' Clicking Button_new passes the text of both boxes, untrimmed and unchecked, to
''' class_Protect.nouvelle_licence.
''' </summary>
Public Class Fen_installation

    Private Sub Button_new_Click_1(sender As Object, e As EventArgs) Handles Button_new.Click

        Dim user As String
        Dim pwd As String
        user = UserTxtBox.Text
        pwd = PwdTxtBox.Text

        class_Protect.nouvelle_licence(user, pwd)

    End Sub
End Class
