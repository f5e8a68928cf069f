' Shows help text by loading an RTF file into the Texte rich text box: Tour1, Tour2 or Tour3,
' picked through menu items fichier1 to fichier3, with Tour2.rtf loaded when the form opens. Each
' loader first tries the bare file name, which resolves against the process's current directory.
' If that load raises an error, On Error sends control to a fallback that asks the user to locate
' the file with OpenFileDialog1. Each Popup handler forwards to its Click counterpart, so either
' event runs the same load.
Imports System
Imports Tour_inertiel.Init

Friend Class Aide
    Inherits System.Windows.Forms.Form
  
    ''' <summary>
    ''' Reuses the Click logic so opening the menu loads the same file.
    ''' </summary>
    Sub fichier1_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fichier1.Popup
        fichier1_Click(eventSender, eventArgs)
    End Sub

    Sub fichier1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fichier1.Click
        ' Any error from LoadFile, such as a missing file or content that is not RTF, jumps to L0
        ' instead of reaching the caller.
        On Error GoTo L0
        Texte.LoadFile("Tour1.rtf")
        Exit Sub
L0:
        Dim chemin As String = ""
        ' Chr(34) puts double quotes around the file name in the dialog title, and the filter
        ' limits browsing to .rtf files.
        OpenFileDialog1.Title = "Ficher " & Chr(34) & "Tour1.rtf" & Chr(34) & " introuvable, préciser le chemin"
        OpenFileDialog1.Filter = "(*.rtf)|*.rtf"
        ' If the dialog is cancelled or returns no name, the box keeps whatever text it held
        ' before.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        If OpenFileDialog1.FileName = "" Then Exit Sub
        chemin = OpenFileDialog1.FileName
        If chemin <> "" Then
            Texte.LoadFile(chemin)
        End If
    End Sub

    Sub fichier2_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fichier2.Popup
        fichier2_Click(eventSender, eventArgs)
    End Sub

    ''' <summary>
    ''' Same load-then-ask pattern as fichier1_Click, for Tour2.rtf.
    ''' </summary>
    Sub fichier2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fichier2.Click
        On Error GoTo L0
        Texte.LoadFile("Tour2.rtf")
        Exit Sub
L0:
        Dim chemin As String = ""
        OpenFileDialog1.Title = "Ficher " & Chr(34) & "Tour2.rtf" & Chr(34) & " introuvable, préciser le chemin"
        OpenFileDialog1.Filter = "(*.rtf)|*.rtf"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        If OpenFileDialog1.FileName = "" Then Exit Sub
        chemin = OpenFileDialog1.FileName
        If chemin <> "" Then
            Texte.LoadFile(chemin)
        End If
    End Sub

    Sub fichier3_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fichier3.Popup
        fichier3_Click(eventSender, eventArgs)
    End Sub

    ''' <summary>
    ''' Same load-then-ask pattern, for Tour3.rtf.
    ''' </summary>
    Sub fichier3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fichier3.Click
        On Error GoTo L0
        Texte.LoadFile("Tour3.rtf")
        Exit Sub
L0:
        Dim chemin As String = ""
        OpenFileDialog1.Title = "Ficher " & Chr(34) & "Tour3.rtf" & Chr(34) & " introuvable, préciser le chemin"
        OpenFileDialog1.Filter = "(*.rtf)|*.rtf"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        If OpenFileDialog1.FileName = "" Then Exit Sub
        chemin = OpenFileDialog1.FileName
        If chemin <> "" Then
            Texte.LoadFile(chemin)
        End If
    End Sub

    ''' <summary>
    ''' Tour2.rtf is the page shown on opening, with the same fallback as fichier2_Click.
    ''' </summary>
    Private Sub Aide_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        On Error GoTo L0
        Texte.LoadFile("Tour2.rtf")
        Exit Sub
L0:
        Dim chemin As String = ""
        OpenFileDialog1.Title = "Ficher " & Chr(34) & "Tour2.rtf" & Chr(34) & " introuvable, préciser le chemin"
        OpenFileDialog1.Filter = "(*.rtf)|*.rtf"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        If OpenFileDialog1.FileName = "" Then Exit Sub
        chemin = OpenFileDialog1.FileName
        If chemin <> "" Then
            Texte.LoadFile(chemin)
        End If

    End Sub

    Sub Quitter_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Quitter.Popup
        Quitter_Click(eventSender, eventArgs)
    End Sub

    Sub Quitter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Quitter.Click
        ' Closes the form through Aide.DefInstance rather than Me.
        Aide.DefInstance.Close()
    End Sub

End Class
