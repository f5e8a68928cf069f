Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Public Class ClassImpression
    Inherits PrintDocument

    '**************************************************************************
    '* mars 2023
    '*
    '* Enveloppe autours de PrintDocument
    '*
    '* Pour d'autre détail voir sur internet 
    '*
    '***************************************************************************
    Private buffer As Bitmap

    Public Sub New()

    End Sub


    'Transfert un contrôle dans le PrintDocument
    '
    '
    Public Sub SetDocument(ByVal c As Control)
        Dim g As Graphics = c.CreateGraphics()

        ' A zero width or height, as for a minimized control, makes the Bitmap constructor throw.
        Dim sz As Size = c.ClientSize
        Dim ancien As Bitmap = buffer
        buffer = New Bitmap(sz.Width, sz.Height)
        If ancien IsNot Nothing Then ancien.Dispose()

        Dim G2 As Graphics = Graphics.FromImage(buffer)

        'dessin du bitmap à partir du control
        Dim dc1 As IntPtr = G2.GetHdc
        ' The copy reads the control's pixels from the screen, so the control must be visible when
        ' this runs.
        Dim dc2 As IntPtr = g.GetHdc
        ' &HCC0020 is SRCCOPY. Source and target rectangles are the same size, so pixels copy one
        ' to one.
        StretchBlt(dc1, 0, 0, sz.Width, sz.Height, dc2, 0, 0, sz.Width, sz.Height, &HCC0020)
        G2.ReleaseHdc(dc1)
        g.ReleaseHdc(dc2)
        G2.Dispose()
        g.Dispose()
    End Sub

    'routine d'impression du controle transfere
    '
    Public Function Imprime(Optional ByVal dialog As Boolean = False, Optional ByVal preview As Boolean = False) As Long
        'Détection d'une imprimante
        If PrinterSettings.InstalledPrinters.Count <= 0 Then
            Return -1 '>> aucune imprimante
        End If

        If dialog Then
            Using PD As New PrintDialog
                ' Binding the document makes the chosen printer apply to the later Print call.
                PD.Document = Me
                If PD.ShowDialog <> DialogResult.OK Then
                    Return 0 '>> Annulation
                End If
            End Using
        End If

        If preview Then
            Using pp As New PrintPreviewDialog
                pp.Document = Me
                pp.ShowDialog()
            End Using
        Else
            Me.Print()
        End If


    End Function

    'imprime la page
    '
    '
    Protected Overrides Sub OnPrintPage(ByVal e As PrintPageEventArgs)
        ' SetDocument must have run first. The capture is always drawn at the page's top-left, on
        ' a single page.
        e.Graphics.DrawImage(buffer, 0, 0)
        e.HasMorePages = False
    End Sub

    'Déclaration importante de la fonction qui va permettre de copier le dessin d'un
    'control sur l'autre sans beaucoup de perte en qualité.
    Private Declare Function StretchBlt Lib "gdi32" (ByVal hdc As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hSrcDC As IntPtr, ByVal xSrc As Integer, ByVal ySrc As Integer, ByVal nSrcWidth As Integer, ByVal nSrcHeight As Integer, ByVal dwRop As Integer) As Integer
End Class
