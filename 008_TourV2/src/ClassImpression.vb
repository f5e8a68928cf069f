Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Imports System.Runtime.InteropServices
Imports System.ComponentModel

Public Class ClassImpression
    Inherits System.Drawing.Printing.PrintDocument

    Private components As System.ComponentModel.IContainer

    Private buffer As System.Drawing.Bitmap


    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Requis pour la prise en charge du Concepteur Windows Forms
        If (Not (container) Is Nothing) Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        ' Cet appel est requis par le Concepteur Windows Forms.
        InitializeComponent()

        ' Ajoutez un code d'initialisation après l'appel à InitializeComponent

    End Sub

    'La méthode substituée Dispose du composant nettoie la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Not (components Is Nothing) Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' REMARQUE : la procédure suivante est requise par le Concepteur Windows Forms
    ' Elle peut être modifiée à l'aide du Concepteur Windows Forms.  
    ' Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

    Public Sub SetDocument(ByVal c As Control)

        ' This copies the pixels now on screen, so any part covered by another window is captured
        ' as that window.
        Dim h As Integer = c.ClientSize.Height
        Dim w As Integer = c.ClientSize.Width
        ' A zero client width or height, as with a minimized window, makes this constructor throw.
        buffer = New System.Drawing.Bitmap(c.ClientSize.Width, c.ClientSize.Height)
        Dim imageGraphics As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(buffer)
        imageGraphics.CopyFromScreen(c.PointToScreen(System.Drawing.Point.Empty), System.Drawing.Point.Empty, New System.Drawing.Size(w, h))
        imageGraphics.Dispose()

    End Sub
    ''' <summary>
    ''' Returns -1 only when no printer is installed, and 0 otherwise, even when the dialog is
    ''' cancelled or only a preview is shown.
    ''' </summary>
    Public Function Imprime(Optional ByVal dialog As Boolean = False, _
                            Optional ByVal preview As Boolean = False) As Long
        Dim retval As Long = 0
        If PrinterSettings.InstalledPrinters.Count <= 0 Then
            retval = -1
            Return retval
        End If

        If dialog Then
            Using d As New PrintDialog
                ' The choices made in the dialog go into this document's PrinterSettings, which Print
                ' then uses.
                d.Document = Me
                If d.ShowDialog() <> DialogResult.OK Then Exit Function
            End Using
        End If

        If preview Then
            Using pview = New PrintPreviewDialog
                pview.Document = Me
                pview.ShowDialog()
            End Using
            ' Skipping Print here avoids printing twice, since the preview window has its own
            ' print button.
            Exit Function
        End If
        Print()

        Return retval
    End Function

    Protected Overrides Sub OnPrintPage(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' SetDocument must run first, or buffer is Nothing and DrawImage throws. The capture is
        ' drawn unscaled from the page corner, so anything larger than the page is cut off.
        e.Graphics.DrawImage(buffer, 0, 0)
        ' The whole capture always goes on a single page.
        e.HasMorePages = False

    End Sub

End Class
