Imports System.Threading
Imports System.Drawing.Drawing2D
Imports math_stat
Imports system.runtime.interopservices


Partial Public Class plancheGalton
    Inherits System.Windows.Forms.Form
#Disable Warning BC42303 ' Documentation XML incorrecte
#Disable Warning BC42304 ' Documentation XML incorrecte
    ' ----------------------------------------------------------------------------------------------
    ' Nom : PlancheGalton
    ' Inputs  : Piles de 25 clous (paramètre : modifiable par l'utilisateur), Billes, entonnoir
    ' Outputs : Trace graphique de la Gaussienne (sigma=0.5*racine(N)/2)
    ' Strategies : 
    '               Création d'un thread par bille et attente de la fin de tous les threads
    '               Algo complexe
    ' Lancer l'objet : 
    '               Laisser 3 cases qui grossiront au fur et a mesure que les billes tomberont
    '               -> affichage critiques des images
    '               Tous les clous ont la même position, insérer cette donnée dans un tableau et la traiter une fois
    '
    ' Remarques : Compteur, de nombre de billes ( arrete automatique )
    ' ----------------------------------------------------------------------------------------------

    ' ----------------------------------------------------------------------------------------------
    ' Nom : PlancheGalton_Load
    ' Inputs  : 
    ' Outputs : 
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Private Sub plancheGalton_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim aa As String, ii As Integer
        aa = System.Windows.Forms.Application.CommonAppDataPath
        ' InStr is 1-based, so Remove(ii) keeps the path up to and including the backslash before
        ' the folder name, and the name is then appended again. If the name is absent, InStr gives
        ' 0 and the result is the name alone.
        ii = InStr(aa, "\BRIRENEX MSP", CompareMethod.Binary)
        projet_path_data = aa.Remove(ii) + "BRIRENEX MSP"

        maxi = 30

        class_Protect.testlicence()

        extraInitialization()

        Button1.Focus()

    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : StopButton_Click
    ' Inputs :
    ' Outputs :
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------

    Private Sub stopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopButton.Click

        stopRun()

    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : flushButton_Click
    ' Inputs :
    ' Outputs :
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------

    Private Sub flushButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles flushButton.Click

        If MessageBox.Show("Etes vous sûr de vouloir retirer toutes les billes ?", "Simulateur Galton",
                MessageBoxButtons.OKCancel) = DialogResult.OK Then
            courbe_gauss = 0

            ' clearTab also zeroes H1, H2 and H3.
            clearTab(1)
            clearTab(2)
            clearTab(3)
            ' Resetting nbTotalBall restarts ball numbering and the demo count.
            nbTotalBall = 0
            ATotal.Text = "0"
            ImageGyro.Visible = False
            Sablier.Visible = False
            SablierFixe.Visible = False
        End If
    End Sub

    Private Sub LienInvisible_KeyDown(sender As Object, e As KeyEventArgs)
        ' Test :
        If e.KeyCode = Keys.NumPad4 Then
            depFleches(-1)   ' gauche
        End If
        If e.KeyCode = Keys.NumPad6 Then
            depFleches(1)   ' droite
        End If

    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : TextBox1_TextChanged
    ' Rôle :
    ' Inputs  :
    ' Outputs :
    ' Strategies : déplacer l'entonnoir
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        Dim pos, dep As Double, ent As Integer
        ' Val reads the leading number of the text and gives 0 for text that does not start with a
        ' number. Each step is one 18 px column, and after clamping only entries 2 to 18 move the
        ' funnel. For example, 5 gives 86 + 18 * 8 = 230.
        ent = Val(TextBox1.Text) + 3
        pos = 86 + (18 * ent)
        If pos > 464 Then pos = 464
        If pos < 176 Then pos = 176
        dep = pos
        Entonnoir.Location = New System.Drawing.Point(dep, 6)
    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : OnLancer
    ' Rôle : création des billes et lancement des threads en concurrence sur 3 processeurs
    ' Inputs  : 
    ' Outputs : 5 threads lancés réellement en concurrence
    ' Strategies : 2 compteurs comptent le nb de billes créés
    '               et le nb de billes affichés par thread.
    ' Remarques : Algo dur pour déterminer quand réveiller le thread principal (compteur de réveil)
    ' ----------------------------------------------------------------------------------------------

    Private Sub BtLancer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtLancer.Click

        lancer_balles(0)


    End Sub
    ' ----------------------------------------------------------------------------------------------
    ' Nom : OnLancer
    ' Rôle : création des billes et lancement des threads en concurrence sur 3 processeurs
    ' Inputs  : 
    ' Outputs : 5 threads lancés réellement en concurrence
    ' Strategies : 2 compteurs comptent le nb de billes créés
    '               et le nb de billes affichés par thread.
    ' Remarques : Algo dur pour déterminer quand réveiller le thread principal (compteur de réveil)
    ' ----------------------------------------------------------------------------------------------
    Private Sub lancer_balles(ByVal nb As Integer)
        Dim i As Integer
        ' The demo limit of allActive holds for the keyboard launches too.
        If (Demo = True) And (nbTotalBall > 14) Then Exit Sub

        ' courbe_gauss is reset before PictureBox2 repaints, so the repaint sees 0.
        courbe_gauss = 0
        PictureBox2.Refresh()
        compteur = 0

        ' stopRun runs before any new ball is made. It aborts the previous launch's threads and
        ' empties tabBall, so indexBall can restart at 0.
        stopRun()
        ImageGyro.Visible = False
        Sablier.Visible = True
        SablierFixe.Visible = False

        ' NbBalls est la TextBox pour saisir le nombre de billes (nombre d'objets a créer)

        If (NbBalls.Text <> "") Then    ' On a saisi une valeur
            ' nbBall is later converted from this same text, so the text must pass this check
            ' first.
            If regExpr.IsMatch(NbBalls.Text) Then  ' On a saisi un nombre entier positif
                'on interdit toutes actions pendant le déroulement
                allDisabled()

                If NbClous.Text = "" Then ' Pas de sélection dans la box : tout est standard
                    ' An empty box means all 14 rows, the same count as theNailLines.
                    nbNails = 14
                Else
                    ' The box text is converted to Integer implicitly.
                    nbNails = NbClous.Text ' On a choisi un autre nombre de clous
                End If

                changeNails()
                posStop = getPosStop()
                nbBall = NbBalls.Text
                ' A positive nb overrides the text box; BtLancer passes 0, so the typed count is
                ' used.
                If nb > 0 Then nbBall = nb
                ' In demo mode a launch is cut to what remains of the 15 balls.
                If (Demo = True) And (nbTotalBall + nbBall > 15) Then nbBall = 15 - nbTotalBall

                ' posStop donne l'endroit a lequel la balle va s'arreter ( selon quel niveau ).
                Dim j As Integer = 0
                indexBall = 0
                While (j < nbBall)
                    Dim pictureBox1 As New System.Windows.Forms.PictureBox()
                    'criture des billes
                    pictureBox1.Name = "ball" + Str(nbTotalBall + 1)
                    pictureBox1.BackgroundImage = imageBall
                    pictureBox1.BackColor = Color.Transparent
                    pictureBox1.Width = 12
                    pictureBox1.Height = 12
                    ' The ball is 12 px wide and starts 6 px right of the funnel's left edge. With
                    ' the funnel kept within X 176 to 464, balls start at X 182 to 470. Column i
                    ' sits at 110 + 18 * i, so balls start over columns 4 to 20 of the 25.
                    pictureBox1.Location = New Point(Entonnoir.Location.X + 6, Entonnoir.Location.Y) ' on affiche la balle en dessous de l'entonnoir

                    Controls.Add(pictureBox1)
                    pictureBox1.BringToFront()
                    ' Each new ball is brought to the front. The bars and caches must then be
                    ' brought in front again, or the ball would be drawn over them.
                    Barre1.BringToFront() ' les clous sont masqués s'il sont en dessous de la bille : le BringToFront les affiche au-dessus de la bille
                    Barre2.BringToFront()
                    Cache1.BringToFront()
                    Cache2.BringToFront()
                    Cache3.BringToFront() ' Encore plus pour que les caches soient à peu près normaux

                    ' tabBall and tabThread share the index: slot k holds the picture and the
                    ' thread name of the k-th ball of this launch.
                    tabBall(indexBall) = pictureBox1
                    tabThread(indexBall) = "thread" + Str(nbTotalBall + 1)

                    indexBall = indexBall + 1
                    j = j + 1
                    nbTotalBall = nbTotalBall + 1
                    ATotal.Text = nbTotalBall
                End While

                ' Ajout de cette ligne pour vérifier à chaque intervalle s'il y a des overflow de bille sur les piles
                AddHandler timer2.Tick, AddressOf Me.timerEventProcessor2
                ' Overflow and the end of the run are polled every 100 ms while balls fall.
                timer2.Interval = 100
                timer2.Start()


                indexBall = 0 ' Index des billes
                indexThreads = 0 ' Index des threads
                indexRunningBalls = 0 ' Index des classes Ball
                ' Snapshot of the landed count, so checkOver can tell when exactly this launch's
                ' nbBall balls are down.
                ballsOnGroundOld = ballsOnGround
                ' With all three caches shown, each ball's Traitement runs in turn on the UI
                ' thread, with an overflow check after each. Otherwise a timer starts one ball
                ' thread every vitesseEntreBilles ms.
                If Cache1.Visible And Cache2.Visible And Cache3.Visible Then
                    While (indexBall < nbBall)
                        theBall = New Ball(tabBall(indexBall), Me, indexBall)
                        theRunningBalls(indexRunningBalls) = theBall
                        indexRunningBalls += 1
                        indexBall += 1
                    End While
                    For i = 0 To indexRunningBalls - 1
                        If Not IsNothing(theRunningBalls(i)) Then
                            theRunningBalls(i).Traitement()
                            checkOverflow()
                        End If
                    Next
                Else
                    timer = New System.Windows.Forms.Timer()
                    ' Lancement d'une nouvelle bille à chaque intervalle
                    AddHandler timer.Tick, AddressOf Me.timerEventProcessor
                    ' 600 ms by default, set in extraInitialization.
                    timer.Interval = vitesseEntreBilles
                    timer.Start()
                End If
            Else  ' pas un nombre entier : on affiche un msgbox et on le corrige
                MsgBox("Il faut saisir un nombre de billes entier positif !")
                NbBalls.Focus()
            End If

        Else ' Pas de saisie : on affiche un msgbox
            MsgBox("Il faut saisir un nombre de billes !")
            NbBalls.Focus()

        End If
        Button1.Focus()
    End Sub

    Private Sub BtApercu_Click(sender As Object, e As EventArgs)
        If NbClous.Text = "" Then ' Pas de sélection dans la box : tout est standard
            nbNails = 14
        Else
            nbNails = NbClous.Text ' On a choisi un autre nombre de clous
        End If

        changeNails()
    End Sub


    ' Déclarer les boutons à transformer en raccourcis vers les méthodes
    ' appel des méthodes pour l'insertion des barres 

    Private Sub BtOnL1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtOnL1.Click
        ' When checkClose refuses, nothing changes and the buttons stay as they were.
        If checkClose(1) = True Then  ' Accepter l'ouverture seulement si les piles en dessous sont assez basses
            Barre1.Visible = True
            BtOffL1.Enabled = True
            BtOnL1.Enabled = False

        End If


    End Sub

    Private Sub BtOffL1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtOffL1.Click
        Barre1.Visible = False
        BtOffL1.Enabled = False
        BtOnL1.Enabled = True

        ' Barre1 is hidden before this call because levelOff picks the receiving level from Barre2
        ' alone.
        levelOff(1)

        courbe_gauss = 0
        PictureBox2.Refresh()


    End Sub

    Private Sub BtOnL2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtOnL2.Click

        If checkClose(2) = True Then ' Accepter l'ouverture seulement si les piles en dessous sont assez basses
            Barre2.Visible = True
            BtOffL2.Enabled = True
            BtOnL2.Enabled = False

        End If

    End Sub


    Private Sub BtOffL2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtOffL2.Click
        courbe_gauss = 0
        Barre2.Visible = False
        BtOffL2.Enabled = False
        BtOnL2.Enabled = True

        levelOff(2)

        courbe_gauss = 0
        PictureBox2.Refresh()

    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : Bt_Cache_Click
    ' Rôle : Insérer une barre pour boucher certains clous ( ici 3 cases )
    ' ----------------------------------------------------------------------------------------------
    Private Sub BtCacheOn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtCacheOn1.Click
        Cache1.Visible = True
        BtCacheOn1.Enabled = False
        BtCacheOff1.Enabled = True

    End Sub

    Private Sub BtCacheOff1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtCacheOff1.Click
        Cache1.Visible = False
        BtCacheOn1.Enabled = True
        BtCacheOff1.Enabled = False

    End Sub

    Private Sub BtCacheOn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtCacheOn2.Click
        Cache2.Visible = True
        BtCacheOn2.Enabled = False
        BtCacheOff2.Enabled = True

    End Sub

    Private Sub BtCacheOff2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtCacheOff2.Click
        Cache2.Visible = False
        BtCacheOn2.Enabled = True
        BtCacheOff2.Enabled = False

    End Sub

    Private Sub BtCacheOn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtCacheOn3.Click
        Cache3.Visible = True
        BtCacheOn3.Enabled = False
        BtCacheOff3.Enabled = True

    End Sub

    Private Sub BtCacheOff3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtCacheOff3.Click
        Cache3.Visible = False
        BtCacheOn3.Enabled = True
        BtCacheOff3.Enabled = False

    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : ExtraInitialization
    ' Rôle : Ajouter des clous a la pile, préparer les tableaux pilotant l'affichage des cases.
    ' Inputs : variables d'instance
    ' Outputs : variables d'instance ( clous + tableau H1, H2,H3 préparés)
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Private Sub extraInitialization()
        vitesseEntreBilles = 600 ' Time entre chaque création de bille
        vitessePourUneBille = 50 ' Temps pour relayer la pile des billes

        ImageGyro.Visible = False
        Sablier.Visible = False
        SablierFixe.Visible = False

        ' The starting funnel position is shifted right by Rand(0, 15) columns from its designer
        ' position, then clamped.
        depEnt(Rand(0, 15))

        theNailLines(0) = clous1
        theNailLines(1) = clous2
        theNailLines(2) = clous3
        theNailLines(3) = clous4
        theNailLines(4) = clous5
        theNailLines(5) = clous6
        theNailLines(6) = clous7
        theNailLines(7) = clous8
        theNailLines(8) = clous9
        theNailLines(9) = clous10
        theNailLines(10) = clous11
        theNailLines(11) = clous12
        theNailLines(12) = clous13
        theNailLines(13) = clous14

        tab1(0) = pb1tab1
        tab1(1) = pb2tab1
        tab1(2) = pb3tab1
        tab1(3) = pb4tab1
        tab1(4) = pb5tab1
        tab1(5) = pb6tab1
        tab1(6) = pb7tab1
        tab1(7) = pb8tab1
        tab1(8) = pb9tab1
        tab1(9) = pb10tab1
        tab1(10) = pb11tab1
        tab1(11) = pb12tab1
        tab1(12) = pb13tab1
        tab1(13) = pb14tab1
        tab1(14) = pb15tab1
        tab1(15) = pb16tab1
        tab1(16) = pb17tab1
        tab1(17) = pb18tab1
        tab1(18) = pb19tab1
        tab1(19) = pb20tab1
        tab1(20) = pb21tab1
        tab1(21) = pb22tab1
        tab1(22) = pb23tab1
        tab1(23) = pb24tab1
        tab1(24) = pb25tab1

        tab2(0) = pb1tab2
        tab2(1) = pb2tab2
        tab2(2) = pb3tab2
        tab2(3) = pb4tab2
        tab2(4) = pb5tab2
        tab2(5) = pb6tab2
        tab2(6) = pb7tab2
        tab2(7) = pb8tab2
        tab2(8) = pb9tab2
        tab2(9) = pb10tab2
        tab2(10) = pb11tab2
        tab2(11) = pb12tab2
        tab2(12) = pb13tab2
        tab2(13) = pb14tab2
        tab2(14) = pb15tab2
        tab2(15) = pb16tab2
        tab2(16) = pb17tab2
        tab2(17) = pb18tab2
        tab2(18) = pb19tab2
        tab2(19) = pb20tab2
        tab2(20) = pb21tab2
        tab2(21) = pb22tab2
        tab2(22) = pb23tab2
        tab2(23) = pb24tab2
        tab2(24) = pb25tab2

        tab3(0) = pb1tab3
        tab3(1) = pb2tab3
        tab3(2) = pb3tab3
        tab3(3) = pb4tab3
        tab3(4) = pb5tab3
        tab3(5) = pb6tab3
        tab3(6) = pb7tab3
        tab3(7) = pb8tab3
        tab3(8) = pb9tab3
        tab3(9) = pb10tab3
        tab3(10) = pb11tab3
        tab3(11) = pb12tab3
        tab3(12) = pb13tab3
        tab3(13) = pb14tab3
        tab3(14) = pb15tab3
        tab3(15) = pb16tab3
        tab3(16) = pb17tab3
        tab3(17) = pb18tab3
        tab3(18) = pb19tab3
        tab3(19) = pb20tab3
        tab3(20) = pb21tab3
        tab3(21) = pb22tab3
        tab3(22) = pb23tab3
        tab3(23) = pb24tab3
        tab3(24) = pb25tab3
        ' Mettre la bille dans une image
        imageBall = System.Drawing.Image.FromFile(IO.Path.Combine(AppPath(False), "images", "ButtonBall.gif"))

        ' Tableau qui sera rempli par toutes les images déformées
        colBilles = New System.Drawing.Image(36) {}
        Dim i As Int16

        For i = 1 To 35
            colBilles(i - 1) = System.Drawing.Image.FromFile(IO.Path.Combine(AppPath(False), "images", i & "billes.gif"))
        Next


        nbTotalBall = 0
        ballsOnGround = 0
        ballsOnGroundOld = 0
        allAbled()

        ' Nombre de clous par défaut
        NbClous.Text = 8
        nbNails = 8

        ' sigma = 0.5 * sqrt(nbNails): 8 nails give 1.41, 14 give 1.87.
        sigma.Text = Math.Sqrt(0.5 ^ 2 * nbNails).ToString("0.00")

        changeNails()

        ' ReDim gives 26 slots, 0 to 25, so the 1-based column numbers 1 to 25 used by addBall
        ' fit.
        ReDim H1(25)
        ReDim H2(25)
        ReDim H3(25)
        For i = 1 To 25
            H1(i) = 0
            H2(i) = 0
            H3(i) = 0
        Next

    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : ChangeNails
    ' Rôle : en prenant les variables d'instance, on change les clous par une barre ( on ajoute ).
    ' Inputs : Variables d'instance
    ' Outputs : Variables d'instance
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Private Sub changeNails()
        Dim zigzag As Boolean = True
        Dim newPos As Point
        smallLine = System.Drawing.Image.FromFile(IO.Path.Combine(AppPath(False), "images", "petiteLigneClous.gif"))
        bigLine = System.Drawing.Image.FromFile(IO.Path.Combine(AppPath(False), "images", "grandeLigneClous.gif"))
        Dim i As Integer

        ' Fourteen rows, matching theNailLines(0) to theNailLines(13).
        For i = 0 To 13

            ' zigzag flips on every row, so only even rows below nbNails get the short line. Odd
            ' rows, and all rows at or past nbNails, get the long one. Both lines are centred on X
            ' 332: 131 + 402 / 2 = 122 + 420 / 2.
            If (i < nbNails And zigzag) Then  ' On affiche l'image des petites lignes
                ' modification pour réduire la taille des lignes
                theNailLines(i).Size = New Size(402, 6) ' On rétrécit la ligne
                theNailLines(i).BackgroundImage = smallLine
                newPos = theNailLines(i).Location
                newPos.X = 131 ' On recentre la ligne
                theNailLines(i).Location = newPos


            Else   ' On affiche l'image des grandes lignes
                ' modification pour augmenter la taille des lignes
                theNailLines(i).Size = New Size(420, 6)  ' Pour allonger la ligne
                theNailLines(i).BackgroundImage = bigLine
                newPos = theNailLines(i).Location
                newPos.X = 122 ' On recentre la ligne
                theNailLines(i).Location = newPos

            End If
            zigzag = Not (zigzag)
        Next

    End Sub ' ChangeNails

    ' ----------------------------------------------------------------------------------------------
    ' Nom : AppPath
    ' Rôle : donner le chemin du répertoire de l'application en cours.
    ' Inputs : variables d'instance
    ' Outputs : string avec la parenthèse demandée
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Public Function AppPath(ByVal EndWithBackSlach As Boolean) As String
        Dim tmp As String = New Uri(GetType(plancheGalton).Assembly.CodeBase).LocalPath

        If EndWithBackSlach Then
            ' True keeps the trailing backslash: "C:\App\sim.exe" gives "C:\App\", and False gives
            ' "C:\App".
            Return tmp.Substring(0, tmp.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)
        Else
            Return tmp.Substring(0, tmp.LastIndexOf(IO.Path.DirectorySeparatorChar))
        End If
    End Function

    ' ----------------------------------------------------------------------------------------------
    ' Nom : GetPosStop
    ' Rôle : En fonction de la barre activée, dire à quel moment la bille doit s'arreter
    ' ----------------------------------------------------------------------------------------------
    Public Function getPosStop() As Integer
        ' 350, 530 and 710 are the bottom lines of the piles on levels 1, 2 and 3, the same values
        ' used by clearTab, posStopBall and addBall. Barre1 is tested first, so with both bars
        ' shown balls stop on level 1.
        Dim posStop As Integer
        If Barre1.Visible = True Then
            posStop = 350
        Else
            If Barre2.Visible = True Then
                posStop = 530
            Else
                posStop = 710
            End If
        End If
        Return posStop
    End Function

    ' ----------------------------------------------------------------------------------------------
    ' Nom : InitThread
    ' Inputs : variables d'instance
    ' Outputs : variables d'instance
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Public Sub InitThread()
        ' Called once per timer tick. It builds the Ball for slot indexBall and runs its
        ' Traitement on a new thread named from tabThread. The thread is kept in theRunningThreads
        ' so stopRun can abort it.
        theBall = New Ball(tabBall(indexBall), Me, indexBall)
        theRunningBalls(indexRunningBalls) = theBall
        indexRunningBalls += 1
        theThread = New Thread(AddressOf theBall.Traitement)
        theThread.Name = tabThread(indexBall)
        indexBall = indexBall + 1

        theRunningThreads(indexThreads) = theThread
        indexThreads = indexThreads + 1
        theThread.Start()
    End Sub


    ' ----------------------------------------------------------------------------------------------
    ' Nom : timerEventProcessor
    ' Rôle : Gérer l'évènement lié au time1 pour lancer la bonne bille
    ' Inputs : object et @ de l'object
    ' Outputs : Nouvelle bille.
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Public Sub timerEventProcessor(ByVal myObject As Object, _
                                  ByVal myEventArgs As EventArgs)

        ' Arreter la méthode si déjà toutes les billes ont été traitées.
        If indexBall >= nbBall Then
            ' The timer keeps ticking after the last ball thread starts; the next tick sees
            ' indexBall = nbBall and stops it.
            timer.Stop()
            Return
        End If

        ' Appel au code de initialisation des threads
        InitThread()

    End Sub

    Public Sub timerEventProcessor2(ByVal myObject As Object, _
                                  ByVal myEventArgs As EventArgs)

        ' Permet d'utiliser un Timer2 pour vérifier les overflow à chaque intervalle de temps
        checkOverflow()
        checkOver()

    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : AddBall
    ' Rôle : gérer les appels à la méthode d'insertion.
    ' Inputs : Un nombre de 1 à 25 indiquant la colonne à array.
    ' Outputs : Appel à la méthode d'insertion en fonction de la posStop
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Public Sub addBall(ByVal colNum As Integer)
        Dim posStop As Integer

        posStop = getPosStop()

        If posStop = 350 Then ' On ajoute la bille dans la première pile
            ' getPosStop is read live here. The bar buttons are disabled during a run, so it
            ' agrees with the posStop captured at launch.
            addBallToTab1(colNum)
        Else ' On teste la deuxieme pile
            If posStop = 530 Then
                addBallToTab2(colNum)
            Else ' Ajout de la bille dans la troisieme pile
                addBallToTab3(colNum)
            End If
        End If

        ' Never reset after startup; checkOver works only from the difference with
        ' ballsOnGroundOld.
        ballsOnGround = ballsOnGround + 1 ' incrémentation du nombre de billes déposées

    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : AddBallToTab1
    ' Rôle :
    ' Inputs : Un nombre de 1 à 25 indiquant la colonne à array.
    ' Outputs :
    ' Strategies : Utiliser les variables d'instances de tableaux de pictureboxes.
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Public Sub addBallToTab1(ByVal colNum As Integer)
        Dim init As System.Windows.Forms.PictureBox
        Dim newpic As System.Drawing.Image
        Dim newPos As Point
        Dim newSize As System.Drawing.Size
        Dim height As Integer

        init = tab1(colNum - 1)
        newSize = init.Size
        newPos = init.Location
        ' Pile heights are always whole multiples of 12 px, one ball each, so this division is
        ' exact. An empty pile gives 0.
        height = init.Size.Height / 12

        ' The bottom edge of a pile stays on its level's line. Adding a ball therefore moves the
        ' top 12 px up and adds 12 px of height together.
        newPos.Y = newPos.Y - 12
        newSize.Height = newSize.Height + 12
        tab1(colNum - 1).Size = newSize
        tab1(colNum - 1).Location = newPos
        ' colBilles slot k holds the image for a pile of k+1 balls, and height is read before the
        ' pile grows. So a pile of 3 balls (36 px) gets colBilles(3), the 4-ball image, as it
        ' becomes 48 px tall.
        newpic = colBilles(height)
        tab1(colNum - 1).BackgroundImage = newpic

        ' H1 is indexed by the 1-based column number, while tab1 uses colNum - 1.
        H1(colNum) += 1
        Refresh() ' Rafraichir la vue pour voir la bille déposée
    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : AddBallToTab2
    ' ----------------------------------------------------------------------------------------------
    Public Sub addBallToTab2(ByVal colNum As Integer)
        Dim init As System.Windows.Forms.PictureBox
        Dim newpic As System.Drawing.Image
        Dim newPos As Point
        Dim newSize As System.Drawing.Size
        Dim height As Integer

        init = tab2(colNum - 1)
        newSize = init.Size
        newPos = init.Location
        height = init.Size.Height / 12

        newPos.Y = newPos.Y - 12
        newSize.Height = newSize.Height + 12
        tab2(colNum - 1).Size = newSize
        tab2(colNum - 1).Location = newPos
        ' Same indexing as addBallToTab1: the image index equals the ball count before this ball
        ' lands.
        newpic = colBilles(height)
        tab2(colNum - 1).BackgroundImage = newpic

        H2(colNum) += 1
        Refresh() ' Rafraichir la vue pour voir la bille déposée
    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : AddBallToTab3
    ' ----------------------------------------------------------------------------------------------
    Public Sub addBallToTab3(ByVal colNum As Integer)
        Dim init As System.Windows.Forms.PictureBox
        Dim newpic As System.Drawing.Image
        Dim newPos As Point
        Dim newSize As System.Drawing.Size
        Dim height As Integer

        init = tab3(colNum - 1)
        newSize = init.Size
        newPos = init.Location

        height = init.Size.Height / 12
        newPos.Y = newPos.Y - 12

        newSize.Height = newSize.Height + 12
        tab3(colNum - 1).Size = newSize
        tab3(colNum - 1).Location = newPos
        ' Same indexing as addBallToTab1: the image index equals the ball count before this ball
        ' lands.
        newpic = colBilles(height)
        tab3(colNum - 1).BackgroundImage = newpic

        H3(colNum) += 1
        Refresh() ' Rafraichir la vue pour voir la bille déposée
    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : StopRun
    ' Inputs : variables d'instance
    ' Outputs :
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Public Sub stopRun()

        ' Both timers stop first, so no tick starts a new ball thread or an overflow check while
        ' threads are being torn down.
        timer.Stop()
        timer2.Stop()

        Dim j As Integer = 0

        '  récupérer la collection des objet thread en cours

        While (j <= 1000)
            ' Join waits until the aborted thread has actually ended before its slot is cleared,
            ' so no ball thread is still running once stopRun returns.
            If (Not IsNothing(theRunningThreads(j))) Then
                theRunningThreads(j).Abort()
                theRunningThreads(j).Join()
                theRunningThreads(j) = Nothing
            End If
            j = j + 1
        End While
        j = 0
        ' Both loops scan slots 0 to 1000 of theRunningThreads, theRunningBalls and tabBall.
        While (j <= 1000)
            theRunningBalls(j) = Nothing
            If (Not IsNothing(tabBall(j))) Then
                tabBall(j).Visible = False ' supprimer toutes les images du composant
                tabBall(j) = Nothing
            End If
            j = j + 1
        End While

        ' allActive re-enables the buttons from the current bar and cache state and applies the
        ' demo limit.
        allActive()
        Sablier.Visible = False
        SablierFixe.Visible = False

    End Sub ' stopRun

    ' ----------------------------------------------------------------------------------------------
    ' Nom : LevelOff
    ' Inputs : valeur passée par le bouton
    ' Outputs :
    ' Strategies : toutes les valeurs sont conservées ainsi que le matching entre les tab et les
    '               image. 
    ' Remarques : implémenter En fonction de la valeur de level
    '               ( désactivation d'un niveau ) addition des d'image venant de haut en bas.
    ' ----------------------------------------------------------------------------------------------
    Private Sub levelOff(ByVal level As Integer)
        Dim i, tailleTab1, tailleTab2, tailleTab3 As Integer
        Dim newPos As Point
        Dim newpic As System.Drawing.Image
        Dim newSize As System.Drawing.Size
        Dim pictureBox3, pictureBox1 As System.Windows.Forms.PictureBox

        ' On enlève la première barre
        If (level = 1 And Barre2.Visible = True) Then
            ' With Barre2 shown, level 1 empties onto level 2; otherwise the next block sends it
            ' straight to level 3.
            For i = 0 To 24
                ' On enlève la première barre et on additionne les billes sur la deuxieme barre
                H2(i + 1) = H2(i + 1) + H1(i + 1) ' On actualise les tableaux
                pictureBox1 = tab1(i) ' On prend chaque colonne de la première barre
                pictureBox3 = tab2(i)
                newSize = pictureBox1.Size
                newSize = pictureBox3.Size

                tailleTab1 = pictureBox1.Size.Height / 12
                tailleTab2 = pictureBox3.Size.Height / 12

                ' Columns that are empty on both levels are left as they are.
                If (tailleTab1 + tailleTab2 <> 0) Then  ' Test sur la taille de la pile (si pas vide)
                    newPos = pictureBox3.Location
                    If (tailleTab1 <> 0) Then
                        ' Merging keeps the lower pile's bottom fixed: it grows by the upper
                        ' pile's height and moves up by the same amount. For example, 3 balls
                        ' above and 4 below make an 84 px pile at Y 530 - 84 = 446 showing
                        ' 7billes.gif.
                        newPos.Y = newPos.Y - 12 * tailleTab1
                    End If
                    newSize.Height = newSize.Height + 12 * (tailleTab1)
                    tab2(i).Size = newSize
                    tab2(i).Location = newPos
                    newpic = colBilles(Math.Min(tailleTab1 + tailleTab2, 35) - 1)
                    tab2(i).BackgroundImage = newpic
                End If
            Next

            ' Level 1 is cleared only after every column has been copied down.
            clearTab(1)

        End If

        ' Suppression de la première barre avec addition dans la troisième
        If (level = 1 And Barre2.Visible = False) Then
            For i = 0 To 24
                H3(i + 1) = H3(i + 1) + H1(i + 1) ' On actualise les tableaux

                pictureBox1 = tab1(i) ' On prend chaque colonne de la première barre
                pictureBox3 = tab3(i)
                newSize = pictureBox1.Size
                newSize = pictureBox3.Size

                tailleTab1 = pictureBox1.Size.Height / 12
                tailleTab3 = pictureBox3.Size.Height / 12

                If (tailleTab1 + tailleTab3 <> 0) Then  ' Test sur la taille de la pile (si pas vide)
                    newPos = pictureBox3.Location
                    If (tailleTab1 <> 0) Then

                        newPos.Y = newPos.Y - 12 * tailleTab1
                    End If
                    newSize.Height = newSize.Height + 12 * (tailleTab1)
                    tab3(i).Size = newSize
                    tab3(i).Location = newPos
                    newpic = colBilles(Math.Min(tailleTab1 + tailleTab3, 35) - 1)
                    tab3(i).BackgroundImage = newpic
                End If
            Next

            clearTab(1)
        End If

        ' Si on enlève la seconde barre
        If (level = 2) Then
            ' Level 2 always empties onto level 3.
            For i = 0 To 24
                H3(i + 1) = H3(i + 1) + H2(i + 1) ' On actualise les tableaux

                pictureBox1 = tab2(i) ' On prend chaque colonne de la deuxième barre
                pictureBox3 = tab3(i)
                newSize = pictureBox1.Size
                newSize = pictureBox3.Size

                tailleTab1 = pictureBox1.Size.Height / 12
                tailleTab3 = pictureBox3.Size.Height / 12

                If (tailleTab1 + tailleTab3 <> 0) Then  ' Test sur la taille de la pile (si pas vide)
                    newPos = pictureBox3.Location
                    If (tailleTab1 <> 0) Then
                        newPos.Y = newPos.Y - 12 * tailleTab1
                    End If
                    newSize.Height = newSize.Height + (12 * tailleTab1)
                    tab3(i).Size = newSize
                    tab3(i).Location = newPos
                    newpic = colBilles(Math.Min(tailleTab1 + tailleTab3, 35) - 1)
                    tab3(i).BackgroundImage = newpic
                End If
            Next

            clearTab(2)
        End If


    End Sub


    ' ----------------------------------------------------------------------------------------------
    ' Nom clearTab
    ' Inputs  : un nombre de 1 à 3 indiquant la bande à vider
    ' Outputs : Recréer le tableau complètement vide.
    ' Strategies : Utiliser le collection de barres prévus
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Private Sub clearTab(ByVal tabNum As Integer)
        Dim pictureBox1 As System.Windows.Forms.PictureBox
        Dim i As Integer

        If tabNum = 1 Then
            For i = 0 To 24
                pictureBox1 = tab1(i)
                ' Each column becomes an empty 12 x 0 box standing on its level's line, at X 110 +
                ' 18 * i (110 to 542). Size goes first: under Mono a move first brings the old height back.
                pictureBox1.Size = New Size(12, 0)
                pictureBox1.Location = New Point(110 + (i * 18), 350)
                pictureBox1.BackgroundImage = Nothing
                H1(i + 1) = 0 ' On reinitialise the histoH1
            Next i
        ElseIf tabNum = 2 Then
            For i = 0 To 24
                pictureBox1 = tab2(i)
                pictureBox1.Size = New Size(12, 0)
                pictureBox1.Location = New Point(110 + (i * 18), 530)
                pictureBox1.BackgroundImage = Nothing
                H2(i + 1) = 0 ' On reinitialise the histoH2
            Next i
        Else
            For i = 0 To 24
                pictureBox1 = tab3(i)
                pictureBox1.Size = New Size(12, 0)
                pictureBox1.Location = New Point(110 + (i * 18), 710)
                pictureBox1.BackgroundImage = Nothing
                H3(i + 1) = 0 ' On reinitialise the histoH3
            Next i
        End If
    End Sub
    ' ----------------------------------------------------------------------------------------------
    ' Nom : checkClose
    ' Rôle : Accepter ou non l'ouverture d'une barre
    ' Intputs : Le Level en cours (Integer de 1 à 3)
    ' Outputs : True si on peut ouvrir Faux si on ne peut pas ouvrir le niveau
    ' Strategies : Miniimum de Plus petite pile +1 supérieur à 5 pour fermeture, accepte moins
    '               pour l'ouverture clous ( logique )
    ' Remarques : 
    '               1-> ( 2 < 15 ) ET ( 3 < 30 )
    '               2-> ( 3 < 15 )
    ' ----------------------------------------------------------------------------------------------
    Private Function checkClose(ByVal level As Integer) As Boolean

        If (level = 1) Then
            ' Each limit is the gap between pile bottoms counted in balls: (530 - 350) / 12 = 15
            ' and (710 - 350) / 12 = 30. A lower pile at the limit reaches up to the bottom line
            ' of the level being closed.
            If ((maxLevel(2) < 15 And maxLevel(3) < 30)) Then
                Return True ' Piles assez basses donc on accepte
            Else
                Return False
            End If
        Else
            ' (710 - 530) / 12 = 15 balls, the height at which a level 3 pile reaches the level 2
            ' line.
            If (maxLevel(3) < 15) Then
                Return True ' Piles assez basses donc on accepte
            Else
                Return False
            End If
        End If
    End Function

    ' ----------------------------------------------------------------------------------------------
    ' Nom  : maxLevel
    ' Rôle : Déterminer le palier le plus haut
    ' Inputs : 1, 2 ou 3 dépendant du Tab.
    ' Outputs : Valeur numérique entière de N/12
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Private Function maxLevel(ByVal tabNum As Integer) As Integer
        ' Returns the tallest pile of the level in balls. minHeight holds that maximum, and an
        ' empty level gives 0.
        Dim i, heightPile, minHeight As Integer
        minHeight = 0
        If tabNum = 1 Then
            For i = 0 To 24
                heightPile = tab1(i).Size.Height / 12
                If (heightPile > minHeight) Then
                    minHeight = heightPile
                End If
            Next i
        ElseIf tabNum = 2 Then
            For i = 0 To 24
                heightPile = tab2(i).Size.Height / 12
                If (heightPile > minHeight) Then
                    minHeight = heightPile
                End If
            Next i
        Else
            For i = 0 To 24
                heightPile = tab3(i).Size.Height / 12
                If (heightPile > minHeight) Then
                    minHeight = heightPile
                End If
            Next i
        End If

        Return minHeight

    End Function


    ' ----------------------------------------------------------------------------------------------
    ' Nom : posStopBall
    ' Rôle : Stopper la bille selon la pile sur laquelle elle tombe.

    ' Inputs : 
    ' Outputs : 
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Public Function posStopBall(ByVal colNum As Integer) As Integer
        ' Reads the posStop field captured by lancer_balles, not getPosStop(). The bars cannot
        ' change during a run because allDisabled locks their buttons. Returns the Y where the
        ' ball rests: pile bottom minus pile height. For example, 4 balls on level 2 give 530 - 48
        ' = 482.
        If (posStop = 350) Then
            '  Si les billes sont lancées du premier niveau
            Return 350 - tab1(colNum - 1).Size.Height()
        Else
            '  Si les billes sont lancées de la 2eme ou 3eme barre.
            If (posStop = 530) Then
                Return 530 - tab2(colNum - 1).Size.Height()
            Else
                Return 710 - tab3(colNum - 1).Size.Height()
            End If
        End If
    End Function

    ' ----------------------------------------------------------------------------------------------
    ' Nom : DepFleches
    ' Inputs : Integer - flèche souhaitée
    ' Outputs :
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Private Sub depFleches(ByVal dep As Integer)
        depEnt(dep)
    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : DepEnt
    ' Inputs : Integer - délta pour déplacer l'entonnoir souhaité
    ' Outputs :
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Public Sub depEnt(ByVal nbPos As Integer)
        ' Moves by whole 18 px columns and clamps to the same 176 to 464 range as TextBox1, which
        ' allows 17 funnel positions.
        Dim newPos As Integer = Entonnoir.Location.X + (nbPos * 18)
        ' soit -1 soit 1 ( déplacement d'une case )
        If newPos < 176 Then
            newPos = 176
        ElseIf newPos > 464 Then
            newPos = 464
        End If
        Entonnoir.Location = New Point(newPos, 6)
    End Sub
    ' ----------------------------------------------------------------------------------------------
    ' Nom : allAbled
    ' Inputs : variables d'instance
    ' Outputs : variables d'instance
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Public Sub allAbled()
        BtCacheOn1.Enabled = True
        BtCacheOff1.Enabled = False
        BtCacheOn2.Enabled = True
        BtCacheOff2.Enabled = False
        BtCacheOn3.Enabled = True
        BtCacheOff3.Enabled = False
        BtOnL1.Enabled = True
        BtOffL1.Enabled = False
        BtOnL2.Enabled = True
        BtOffL2.Enabled = False
        BtDroite.Enabled = True
        BtGauche.Enabled = True
        BtLancer.Enabled = True
        flushButton.Enabled = True
    End Sub
    ' ----------------------------------------------------------------------------------------------
    ' Nom : allDisabled
    ' Inputs : variables d'instance
    ' Outputs : variables d'instance
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Public Sub allDisabled()
        BtCacheOn1.Enabled = False
        BtCacheOff1.Enabled = False
        BtCacheOn2.Enabled = False
        BtCacheOff2.Enabled = False
        BtCacheOn3.Enabled = False
        BtCacheOff3.Enabled = False
        BtOnL1.Enabled = False
        BtOffL1.Enabled = False
        BtOnL2.Enabled = False
        BtOffL2.Enabled = False
        BtDroite.Enabled = False
        BtGauche.Enabled = False
        BtLancer.Enabled = False
        BtLancer.Enabled = False
        flushButton.Enabled = False
    End Sub
    ' ----------------------------------------------------------------------------------------------
    ' Nom : allActive
    ' Inputs : 
    ' Outputs : 
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Public Sub allActive()
        ' Each On/Off pair is set from the control's current visibility, so exactly one button of
        ' each pair is enabled.
        If (Cache1.Visible = False) Then
            BtCacheOn1.Enabled = True
            BtCacheOff1.Enabled = False
        Else
            BtCacheOn1.Enabled = False
            BtCacheOff1.Enabled = True
        End If

        If (Cache2.Visible = False) Then
            BtCacheOn2.Enabled = True
            BtCacheOff2.Enabled = False
        Else
            BtCacheOn2.Enabled = False
            BtCacheOff2.Enabled = True
        End If

        If (Cache3.Visible = False) Then
            BtCacheOn3.Enabled = True
            BtCacheOff3.Enabled = False
        Else
            BtCacheOn3.Enabled = False
            BtCacheOff3.Enabled = True
        End If

        If (Barre1.Visible = False) Then
            BtOnL1.Enabled = True
            BtOffL1.Enabled = False
        Else
            BtOnL1.Enabled = False
            BtOffL1.Enabled = True
        End If

        If (Barre2.Visible = False) Then
            BtOnL2.Enabled = True
            BtOffL2.Enabled = False
        Else
            BtOnL2.Enabled = False
            BtOffL2.Enabled = True
        End If

        BtGauche.Enabled = True
        BtDroite.Enabled = True

        BtLancer.Enabled = True
        ' Demo mode turns off launching once 15 balls have been dropped in total. flushButton
        ' resets nbTotalBall, which lifts the limit the next time allActive runs.
        If (Demo = True) And (nbTotalBall > 14) Then
            BtLancer.Enabled = False
            demons.Text = "Mode démonstration : Limité à 15 billes"
        End If
        flushButton.Enabled = True

    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : checkOver
    ' Inputs : variables d'instance
    ' Outputs : variables d'instance
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Public Sub checkOver()
        ' A launch is over when every ball from it has landed. With 40 already on the ground and
        ' nbBall = 10, this fires at 50.
        If (ballsOnGround = ballsOnGroundOld + nbBall) Then
            allActive()
            Sablier.Visible = False
            SablierFixe.Visible = True
        End If
    End Sub
    ' ----------------------------------------------------------------------------------------------
    ' Nom : getNbNails
    ' Inputs : variables d'instance
    ' Outputs : variables d'instance
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Public Function getNbNails() As Integer
        Return nbNails

    End Function
    ' ----------------------------------------------------------------------------------------------
    ' Nom : check overflow
    ' Inputs : 
    ' Outputs : 
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Private Sub checkOverflow()
        Dim j As Integer

        'calcule pour chaque tableau ( piles des cases ) si le tableau est overflow
        'c'est à dire que la pile a atteint pile de 60 ou la capacité de 5 ( compte tenu du problème du CSV ).

        'permet de récupérer le niveau d'ouverture courant dans la pile du poseStop
        posStop = getPosStop()

        Dim newPos As Point
        Dim newpic As System.Drawing.Image
        Dim newSize As System.Drawing.Size

        If (posStop = 350) Then
            For j = 0 To 24
                ' L'overflow est à 60 
                ' Il suffit que la pile croisse de plus de 5 billes
                If (tab1(j).Size.Height \ 12 > 5) Then
                    Dim pictureBox1 As System.Windows.Forms.PictureBox = tab1(j)
                    newSize = pictureBox1.Size
                    newPos = pictureBox1.Location
                    newSize.Height = newSize.Height - 12
                    newPos.Y = newPos.Y + 12
                    newpic = System.Drawing.Image.FromFile(IO.Path.Combine(AppPath(False), "images", "5billes.gif"))
                    tab1(j).Location = newPos
                    tab1(j).Size = newSize
                    tab1(j).BackgroundImage = newpic
                    ImageGyro.Visible = True

                    Sablier.Visible = False
                    SablierFixe.Visible = True
                    ' Called for each column over its cap; after the first call there are no
                    ' timers or threads left to stop.
                    stopRun()

                End If
            Next
        End If

        If (posStop = 530) Then  ' Si les billes sont lancées de la 2eme barre
            For j = 0 To 24
                ' Il suffit que la pile croisse de plus de 20 billes
                If (tab2(j).Size.Height \ 12 > 20) Then
                    Dim pictureBox1 As System.Windows.Forms.PictureBox = tab2(j)
                    newSize = pictureBox1.Size
                    newPos = pictureBox1.Location
                    newSize.Height = newSize.Height - 12
                    newPos.Y = newPos.Y + 12
                    newpic = System.Drawing.Image.FromFile(IO.Path.Combine(AppPath(False), "images", "20billes.gif"))
                    tab2(j).Location = newPos
                    tab2(j).Size = newSize
                    tab2(j).BackgroundImage = newpic
                    ImageGyro.Visible = True

                    Sablier.Visible = False
                    SablierFixe.Visible = True
                    stopRun()
                End If
            Next
        End If

        If (posStop = 710) Then  ' Si les billes sont lancées de la dernière barre
            For j = 0 To 24
                ' Il suffit que la pile croisse de plus de 35 billes
                If (tab3(j).Size.Height \ 12 > 35) Then
                    Dim pictureBox1 As System.Windows.Forms.PictureBox = tab3(j)
                    newSize = pictureBox1.Size
                    newPos = pictureBox1.Location
                    newSize.Height = newSize.Height - 12
                    newPos.Y = newPos.Y + 12
                    newpic = System.Drawing.Image.FromFile(IO.Path.Combine(AppPath(False), "images", "35billes.gif"))
                    tab3(j).Location = newPos
                    tab3(j).Size = newSize
                    tab3(j).BackgroundImage = newpic
                    ImageGyro.Visible = True

                    Sablier.Visible = False
                    SablierFixe.Visible = True
                    stopRun()

                End If
            Next
        End If
    End Sub

    ' ----------------------------------------------------------------------------------------------
    ' Nom : NbClous_SelectedIndexChanged
    ' Inputs : 
    ' Outputs : 
    ' Strategies : 
    ' Remarques : 
    ' ----------------------------------------------------------------------------------------------
    Private Sub NbClous_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NbClous.SelectedIndexChanged

        If NbClous.Text = "" Then ' Pas de sélection dans la box : tout est standard
            nbNails = 14
        Else
            nbNails = NbClous.Text ' On a choisi un autre nombre de clous
        End If
        sigma.Text = Math.Sqrt(0.5 ^ 2 * nbNails).ToString("0.00")
        changeNails()
    End Sub



End Class
#Enable Warning BC42304 ' Documentation XML incorrecte
#Enable Warning BC42303 ' Documentation XML incorrecte
