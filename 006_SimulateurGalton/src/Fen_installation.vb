''' <summary>
''' When Button_new is clicked, hands the user name and password box texts to
''' class_Protect.nouvelle_licence.
''' </summary>
Public Class Fen_installation
    Private Sub Button_new_Click_1(sender As Object, e As EventArgs) Handles Button_new.Click
        Dim thisUserName As String = UserTxtBox.Text
        Dim thisPwd As String = PwdTxtBox.Text

        class_Protect.nouvelle_licence(thisUserName, thisPwd)

    End Sub
End Class
