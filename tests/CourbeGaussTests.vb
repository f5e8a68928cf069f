''' <summary>003 courbe_gauss: the side panel figures and the σ scroll bar.</summary>
Public Class CourbeGaussTests

    Private Shared Function Controle(Of T As Control)(parent As Control, nom As String) As T
        Return DirectCast(parent.Controls.Find(nom, True)(0), T)
    End Function

    ''' <summary>The control in a shown form: its Load (init) has run.</summary>
    Private Shared Function Hote(courbe As courbe_gauss.courbe_gauss) As Form
        Dim f As New Form With {.Width = 700, .Height = 450}
        courbe.Dock = DockStyle.Fill
        f.Controls.Add(courbe)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Paints the curve as a repaint would; the side panel is written while painting.</summary>
    Private Shared Sub Peint(courbe As courbe_gauss.courbe_gauss)
        Dim histo As PictureBox = Controle(Of PictureBox)(courbe, "Histo1")
        Using image As New Bitmap(histo.Width, histo.Height)
            histo.DrawToBitmap(image, New Rectangle(0, 0, histo.Width, histo.Height))
        End Using
    End Sub

    <Fact>
    Public Sub Panneau_donne_Cp_Cpk_et_pourcentages_hors_tolerance()
        ' Tolerance 9..11, mean 10.5, σ 0.25: Cp = 2 / 1.5 = 1.33, Cpk = 0.5 / 0.75 = 0.67,
        ' above USL (1 − Φ(2)) = 2.28 %, below LSL (1 − Φ(6)) = 0.00 %.
        Dim courbe As New courbe_gauss.courbe_gauss()
        Using f As Form = Hote(courbe)
            With courbe.co
                .type = 1
                .cible = 10 : .LSI = 9 : .LSS = 11
                .mini = 8 : .Maxi = 12
                .moyenne = 10.5 : .sigma = 0.25
                .formattol = "0.00"
            End With
            courbe.Refresh()
            Peint(courbe)

            Assert.Equal((1.33).ToString("0.00"), Controle(Of Label)(courbe, "aff_cp").Text)
            Assert.Equal((0.67).ToString("0.00"), Controle(Of Label)(courbe, "aff_cpk").Text)
            Assert.Equal((2.28).ToString("0.00") & " %", Controle(Of Label)(courbe, "aff_Pmax").Text)
            Assert.Equal((0.0).ToString("0.00") & " %", Controle(Of Label)(courbe, "Aff_Pmin").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Barre_sigma_relit_le_sigma_qu_elle_a_ecrit()
        Dim courbe As New courbe_gauss.courbe_gauss()
        Using f As Form = Hote(courbe)
            Dim barre As VScrollBar = Controle(Of VScrollBar)(courbe, "Scroll_sig")
            Dim defile = Sub(valeur As Integer)
                             barre.Value = valeur
                             GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                                 .Invoke(barre, {New ScrollEventArgs(ScrollEventType.ThumbPosition, valeur)})
                         End Sub
            ' "Cp = 1" writes σ = tolerance / 6 and its bar position; scrolling at that position keeps σ.
            Controle(Of Button)(courbe, "Cp").PerformClick()
            Dim sigma As Double = courbe.co.sigma
            defile(barre.Value)
            Assert.Equal(sigma, courbe.co.sigma, 12)

            ' The last position a user can reach still gives a spread, so Cp stays finite.
            defile(barre.Maximum - barre.LargeChange + 1)
            Assert.True(courbe.co.sigma > 0)
        End Using
    End Sub
End Class
