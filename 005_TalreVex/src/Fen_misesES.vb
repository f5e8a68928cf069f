''' <summary>
''' Loads one of two RTF documents into the Texte box: Button2 loads Bain2.rtf, and Button1 loads
''' Bain1.rtf through affiche. Each first tries the bare file name, which is resolved against the
''' current working directory, and on any error falls back to a file dialog that asks the user to
''' locate the file.
''' </summary>
Public Class Fen_misesES

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Any error from LoadFile, such as the file not being found, jumps to L0 instead of being
        ' raised.
        On Error GoTo L0
        Texte.LoadFile("Bain2.rtf")
        ' Without this exit, a successful load would fall through into the dialog code.
        Exit Sub
L0:

        Dim chemin As String = ""
        OpenFileDialog1.Title = "Ficher ""Bain2.rtf"" introuvable, préciser le chemin"
        OpenFileDialog1.Filter = "(*.rtf)|*.rtf"
        ' If the user cancels the dialog, Texte keeps its previous content.
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK AndAlso OpenFileDialog1.FileName <> "" Then
            chemin = OpenFileDialog1.FileName
            If chemin <> "" Then
                Texte.LoadFile(chemin)
            End If
        End If

    End Sub

    Sub affiche()
        On Error GoTo L0
        Texte.LoadFile("Bain1.rtf")
        Exit Sub
L0:

        Dim chemin As String = ""
        OpenFileDialog1.Title = "Ficher ""Bain1.rtf"" introuvable, préciser le chemin"
        OpenFileDialog1.Filter = "(*.rtf)|*.rtf"
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK AndAlso OpenFileDialog1.FileName <> "" Then
            chemin = OpenFileDialog1.FileName
            If chemin <> "" Then
                Texte.LoadFile(chemin)
            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Button1 behaves the same as Button2, but with Bain1.rtf.
        affiche()
    End Sub
End Class
