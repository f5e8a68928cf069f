' Drives a shown plancheGalton form through its own buttons and through its private key, click and
' paint handlers, reached by reflection, then reads the result back from the static count arrays
' of the Fonctions type and from private fields. The constructor gives each test a fresh, shown
' form, and Dispose stops any run and closes it. Animated launches, timer checks and modal windows
' finish on the message loop, so tests wait by pumping it with Attendre. AuDialogue answers modal
' windows from a timer started before the action that opens them. The statistics figures are
' checked as painted pixels against a reference string drawn the same way.
Imports System.Reflection
Imports SimulateurGalton

' 006 SimulateurGalton: each job of the board through the form's own handlers (a display is needed: xvfb-run -a).
Public Class GaltonTests
    Implements IDisposable

    ''' <summary>
    ''' Looked up by name in the form's assembly: its static fields hold the per-level column counts
    ''' and the speeds, so they are read with GetValue(Nothing); if the name does not resolve this
    ''' is Nothing and every H call fails.
    ''' </summary>
    Private Shared ReadOnly Fonctions As Type = GetType(plancheGalton).Assembly.GetType("SimulateurGalton.Fonctions")
    ''' <summary>
    ''' No Static flag here, so Appel, Champ and Ctl-side reflection only reach instance members of
    ''' the form, private or public.
    ''' </summary>
    Private Const Prive As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
    Private ReadOnly f As plancheGalton

    Public Sub New()
        ' The board places its balls and piles in absolute pixels: keep Mono from rescaling the designer layout.
        Environment.SetEnvironmentVariable("MONO_MWF_SCALING", "disable")
        f = New plancheGalton()
        ' Showing and pumping once lets Load and the first layout run before any test touches a
        ' control or a pixel position.
        f.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Called while the form still exists, so an animated launch a test left running is ended
        ' before the form goes away.
        f.stopRun()
        f.Close()
        f.Dispose()
    End Sub

    Private Function Ctl(Of T As Control)(nom As String) As T
        ' Find searches nested containers; an unknown name gives an empty array and the (0) index
        ' throws, a wrong type makes CType throw.
        Return CType(f.Controls.Find(nom, True)(0), T)
    End Function

    Private Sub Clic(nom As String)
        Ctl(Of Button)(nom).PerformClick()
    End Sub

    Private Sub Appel(methode As String, ParamArray args() As Object)
        GetType(plancheGalton).GetMethod(methode, Prive).Invoke(f, args)
    End Sub

    Private Sub Touche(k As Keys)
        ' Sends a key release as if it happened on Button1, which is passed as the sender.
        Appel("Button1_KeyUp", Ctl(Of Button)("Button1"), New KeyEventArgs(k))
    End Sub

    ''' <summary>The end of a run (timer2's check) gives the buttons back.</summary>
    Private Sub FinDuLancer()
        ' Times out silently after 30 s, so a run that never ends shows up as a failing assertion
        ' afterwards.
        Attendre(Function() Ctl(Of Button)("flushButton").Enabled)
    End Sub

    Private Sub Couvrir()
        Clic("BtCacheOn1") : Clic("BtCacheOn2") : Clic("BtCacheOn3")
    End Sub

    Private Function H(niveau As Integer) As Integer()
        ' Column c sits at index c; the launch test checks that index 0 stays at 0.
        Return CType(Fonctions.GetField("H" & niveau).GetValue(Nothing), Integer())
    End Function

    Private Function Champ(nom As String) As Object
        Return GetType(plancheGalton).GetField(nom, Prive).GetValue(f)
    End Function

    Private Function Stat(nom As String) As Double
        Dim sd As Object = Champ("sd1")
        ' sd1 holds the figures of the last statistics button clicked; the named public field is
        ' read and converted to Double.
        Return CDbl(sd.GetType().GetField(nom).GetValue(sd))
    End Function

    Private Sub Attendre(condition As Func(Of Boolean), Optional ms As Integer = 30000)
        Dim fin As Date = Date.Now.AddMilliseconds(ms)
        ' Each pass pumps messages so timers and repaints of this thread run; with a condition
        ' that is always False this is a pumped pause of ms.
        While Not condition() AndAlso Date.Now < fin
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Runs declencher; once the modal window titled titre shows, geste acts on it (as a user would).</summary>
    Private Sub AuDialogue(titre As String, geste As Action(Of Form), declencher As Action)
        Dim t As New Timer() With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms
                                   If d.Visible AndAlso d.Text = titre Then
                                       ' Stopped before geste runs, so a second tick inside the
                                       ' same modal loop cannot act on the window again.
                                       t.Stop()
                                       geste(d)
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        ' A modal window blocks this call until closed; the timer, already running, ticks inside
        ' the modal loop and closes it.
        declencher()
        t.Dispose()
    End Sub

    Private Sub ViderEnConfirmant()
        ' The flush asks for confirmation in a window of that title; its OK button is clicked.
        AuDialogue("Simulateur Galton",
                   Sub(d) d.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick(),
                   Sub() Clic("flushButton"))
    End Sub

    ' ---- Launches ------------------------------------------------------------------------------------

    <Fact>
    Public Sub Launch_with_the_three_covers_on_fills_H3_with_the_balls()
        Couvrir()
        Clic("BtLancer")
        ' No wait: with the three covers on the launch completes within the click, five balls by
        ' default.
        Assert.Equal(5, H(3).Sum())
        Assert.Equal(0, H(3)(0))
        Assert.Equal("5", Ctl(Of Label)("ATotal").Text)
    End Sub

    <Fact>
    Public Sub Animated_launch_with_the_covers_off_runs_to_the_end()
        Clic("BtLancer")
        Attendre(Function() Ctl(Of PictureBox)("SablierFixe").Visible)
        Assert.Equal(5, H(3).Sum())
        Assert.True(Ctl(Of Button)("BtLancer").Enabled)
        ' Each pile is 12 px a ball and stands on its floor, y 710 (Mono keeps an empty box 1 px high).
        For c = 1 To 25
            Dim pile = Ctl(Of PictureBox)("pb" & c & "tab3")
            ' Integer division turns Mono's 1 px empty box into 0 balls; for 3 balls the pile is
            ' 36 px high with its top at 674.
            Assert.Equal({H(3)(c), 710 - 12 * H(3)(c)}, {pile.Height \ 12, pile.Top})
        Next
    End Sub

    <Fact>
    Public Sub Space_launches_the_typed_number_of_balls()
        Couvrir()
        Ctl(Of TextBox)("NbBalls").Text = "3"
        Touche(Keys.Space)
        Assert.Equal(3, H(3).Sum())
    End Sub

    <Fact>
    Public Sub Key_6_launches_six_balls_once()
        Couvrir()
        ' The digit key launches its own count, whatever NbBalls holds.
        Touche(Keys.D6)
        Assert.Equal(6, H(3).Sum())
        Assert.Equal("6", Ctl(Of Label)("ATotal").Text)
    End Sub

    <Fact>
    Public Sub Demo_limit_holds_on_the_keyboard_launches()
        Couvrir()
        Touche(Keys.D9)
        FinDuLancer()
        Touche(Keys.D5)
        FinDuLancer()
        Ctl(Of TextBox)("NbBalls").Text = "15"
        Clic("BtLancer")   ' 14 down: this launch is cut to the one ball left
        FinDuLancer()
        ' 9 + 5 + 1 = 15 balls reaches the limit, which disables the launch button.
        Assert.False(Ctl(Of Button)("BtLancer").Enabled)
        Assert.Equal("Mode démonstration : Limité à 15 billes", Ctl(Of Label)("demons").Text)
        ' Both keyboard launches are refused past the limit, so the total stays 15.
        Touche(Keys.D9)
        Touche(Keys.Space)
        Assert.Equal(15, H(3).Sum())
        Assert.Equal("15", Ctl(Of Label)("ATotal").Text)
    End Sub

    <Fact>
    Public Sub Stop_ends_an_animated_launch()
        Clic("BtLancer")
        Attendre(Function() H(3).Sum() >= 1)
        Clic("stopButton")
        Dim poses As Integer = H(3).Sum()
        ' A 2.5 s pumped pause shows that no ball lands after the stop; 1 to 4 balls means the run
        ' was cut before its fifth.
        Attendre(Function() False, 2500)
        Assert.InRange(poses, 1, 4)
        Assert.Equal(poses, H(3).Sum())
        Assert.True(Ctl(Of Button)("BtLancer").Enabled)
    End Sub

    ' ---- Board settings ------------------------------------------------------------------------------

    <Fact>
    Public Sub Covers_go_on_and_off()
        Couvrir()
        Assert.True(Ctl(Of PictureBox)("Cache1").Visible AndAlso Ctl(Of PictureBox)("Cache2").Visible AndAlso Ctl(Of PictureBox)("Cache3").Visible)
        Clic("BtCacheOff2")
        Assert.False(Ctl(Of PictureBox)("Cache2").Visible)
        Assert.True(Ctl(Of Button)("BtCacheOn2").Enabled)
    End Sub

    <Fact>
    Public Sub Nail_rows_set_sigma()
        Ctl(Of ComboBox)("NbClous").SelectedItem = "14"
        Assert.Equal(14, f.getNbNails())
        ' 14 rows give 0.5 × 3.7417 = 1.87.
        Assert.Equal((0.5 * Math.Sqrt(14)).ToString("0.00"), Ctl(Of Label)("sigma").Text)
    End Sub

    <Fact>
    Public Sub Funnel_moves_by_columns_within_its_stops()
        Dim entonnoir = Ctl(Of PictureBox)("Entonnoir")
        Ctl(Of TextBox)("TextBox1").Text = "10"   ' value 10 = column 13: X 86 + 18 × 13
        ' 86 + 18 × 13 = 320.
        Assert.Equal(320, entonnoir.Left)
        Clic("BtDroite")
        Touche(Keys.C)
        ' One button click and key C each move one column: 320 + 2 × 18 = 356; X and the left
        ' button then bring it back.
        Assert.Equal(356, entonnoir.Left)
        Touche(Keys.X)
        Clic("BtGauche")
        Assert.Equal(320, entonnoir.Left)
        Ctl(Of TextBox)("RD").Text = "20"
        Clic("BtDroite")
        ' 464 = 86 + 18 × 21, column 21.
        Assert.Equal(464, entonnoir.Left)
    End Sub

    <Fact>
    Public Sub Speed_settings_open_from_the_hourglass()
        Dim vitesses As String = ""
        AuDialogue("Paramètres",
                   Sub(d)
                       CType(d.Controls.Find("BtMoins", True)(0), Button).PerformClick()
                       CType(d.Controls.Find("BtAccBille", True)(0), Button).PerformClick()
                       vitesses = d.Controls.Find("LabelVitesse", True)(0).Text & "/" & d.Controls.Find("LabelUneBille", True)(0).Text
                       d.Close()
                   End Sub,
                   Sub() Appel("SablierFixe_Click", Ctl(Of PictureBox)("SablierFixe"), EventArgs.Empty))
        Assert.Equal("700/40", vitesses)
        ' The dialog writes the speeds straight into the static fields of Fonctions.
        Assert.Equal(700, CInt(Fonctions.GetField("vitesseEntreBilles").GetValue(Nothing)))
        Assert.Equal(40, CInt(Fonctions.GetField("vitessePourUneBille").GetValue(Nothing)))
    End Sub

    <Fact>
    Public Sub Accelerating_keeps_a_valid_interval_between_balls()
        AuDialogue("Paramètres",
                   Sub(d)
                       For k = 1 To 7 : CType(d.Controls.Find("BtPlus", True)(0), Button).PerformClick() : Next
                       d.Close()
                   End Sub,
                   Sub() Appel("SablierFixe_Click", Ctl(Of PictureBox)("SablierFixe"), EventArgs.Empty))
        ' Seven accelerations bring the interval to 100, and the launch that follows still lands
        ' all five balls.
        Assert.Equal(100, CInt(Fonctions.GetField("vitesseEntreBilles").GetValue(Nothing)))
        Clic("BtLancer")
        FinDuLancer()
        Assert.Equal(5, H(3).Sum())
    End Sub

    ' ---- Latches and flush ---------------------------------------------------------------------------

    <Fact>
    Public Sub Latch_off_moves_the_piles_down()
        Clic("BtOnL1")
        Couvrir()
        Clic("BtLancer")
        FinDuLancer()
        Dim haut = CType(H(1).Clone(), Integer())
        Assert.Equal(5, haut.Sum())
        Clic("BtOffL1")
        ' Releasing latch 1 moves each column's count down to level 3 unchanged and empties level
        ' 1.
        Assert.Equal(haut, H(3))
        Assert.Equal(0, H(1).Sum())
    End Sub

    <Fact>
    Public Sub Flush_empties_counts_and_piles()
        Couvrir()
        Clic("BtLancer")
        FinDuLancer()
        ViderEnConfirmant()
        ' A short pumped pause lets the flush's repaints and pile updates run before the checks.
        Attendre(Function() False, 300)
        Assert.Equal(0, H(3).Sum())
        Assert.Equal("0", Ctl(Of Label)("ATotal").Text)
        For c = 1 To 25
            Assert.Equal(0, Ctl(Of PictureBox)("pb" & c & "tab3").Height)
        Next
    End Sub

    <Fact>
    Public Sub Column_25_is_counted_moved_and_cleared()
        Clic("BtOnL1")
        f.addBall(25) : f.addBall(25) : f.addBall(13) : f.addBall(13)
        Clic("Stat1")
        Assert.Equal(4, CInt(Stat("nb_valeur")))
        ' Column c stands for value c − 3, so column 25 is 22; the four balls held at latch 1 are
        ' counted.
        Assert.Equal(22.0, Stat("Max"))
        Clic("BtOffL1")
        Assert.Equal(2, H(3)(25))
        ViderEnConfirmant()
        Assert.Equal(0, H(3)(25))
    End Sub

    <Fact>
    Public Sub Merging_past_35_balls_keeps_the_last_pile_image()
        For k = 1 To 14 : f.addBall(13) : Next
        Clic("BtOnL2")
        For k = 1 To 25 : f.addBall(13) : Next
        Clic("BtOffL2")
        ' 14 balls already on level 3 plus 25 released from latch 2 give 39 in column 13.
        Assert.Equal(39, H(3)(13))
    End Sub

    ' ---- Statistics ----------------------------------------------------------------------------------

    <Fact>
    Public Sub Stat3_figures_match_the_column_counts()
        ' Columns 12, 13, 16, 16, 17 hold values 9, 10, 13, 13, 14: mean 59/5 = 11.8; squares of the
        ' deviations 7.84 + 3.24 + 1.44 + 1.44 + 4.84 = 18.8, s = √(18.8/4) = 2.1679.
        For Each c In {12, 13, 16, 16, 17} : f.addBall(c) : Next
        Clic("Stat3")
        Assert.Equal(11.8, Stat("Moy"), 10)
        Assert.Equal(Math.Sqrt(4.7), Stat("sig"), 10)
        Assert.Equal(14.0, Stat("Max"))
        Assert.Equal(9.0, Stat("Min"))
        ' Grubbs, n = 5: t(0.005; 3) = 5.8409, G = 4/√5 · √(t²/(3 + t²)) = 1.7150; 11.8 ± G·s.
        Assert.Equal(8.082, Stat("MinGR"), 3)
        Assert.Equal(15.518, Stat("maxGR"), 3)

        ' Painted panel: "% hors .max" = (1 − Φ((16 − 11.8)/s)) × 100 = 2.64 %, "Inertie" = √(s² + (11.8 − 10)²) = 2.82.
        Dim panneau = Ctl(Of GroupBox)("Aff_stat1")
        ' The panel's paint handler draws into an offscreen bitmap the size of the rectangle
        ' passed.
        Dim peint = Rendu(Sub(g) Appel("Aff_stat1_Paint", panneau, New PaintEventArgs(g, New Rectangle(0, 0, 273, 430))))
        ' The reference string is drawn at the y of the row checked, and only that band is
        ' compared.
        Assert.True(MemeLigne(peint, Rendu(Sub(g) Chiffre(g, ": " & Format(2.64, "0.00") & "%", 200)), 200))
        Assert.True(MemeLigne(peint, Rendu(Sub(g) Chiffre(g, ": " & Format(2.82, "0.00"), 80)), 80))
    End Sub

    Private Shared Function Rendu(ecrire As Action(Of Graphics)) As Bitmap
        Dim b As New Bitmap(273, 430)
        Using g = Graphics.FromImage(b)
            ' White background, so untouched pixels match between the panel and the reference.
            g.Clear(Color.White)
            ecrire(g)
        End Using
        Return b
    End Function

    Private Shared Sub Chiffre(g As Graphics, texte As String, y As Integer)
        Using police As New Font("Arial", 10), pinceau As New SolidBrush(Color.Green)
            ' Font, colour and x 150 must equal the panel's own drawing of its figures for the
            ' pixels to match.
            g.DrawString(texte, police, pinceau, 150, y)
        End Using
    End Sub

    Private Shared Function MemeLigne(a As Bitmap, b As Bitmap, y As Integer) As Boolean
        ' Compares a 20-row band from x 150 to the right edge and stops at the first differing
        ' pixel; anything else drawn in that band makes it False.
        For py = y To y + 19
            For px = 150 To 272
                If a.GetPixel(px, py) <> b.GetPixel(px, py) Then Return False
            Next
        Next
        Return True
    End Function
End Class
