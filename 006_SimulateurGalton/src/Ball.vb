''' <summary>
''' One ball on the board: moves its PictureBox down the nail rows and adds its column to the
''' plancheGalton count.
''' </summary>
Public Class Ball
    Private theBall As PictureBox
    Private bThread As Boolean
    Private planche As plancheGalton
    Private index As Integer
    Private ici As Point ' where the ball is, kept by its own thread

    Public Sub New(aBall As PictureBox, p As plancheGalton, anIndex As Integer)
        theBall = aBall
        bThread = True
        planche = p
        index = anIndex
        ici = aBall.Location
    End Sub

    ' A ball thread hands its display changes to the board's thread without waiting (BeginInvoke); a ball
    ' that stopRun has hidden takes no more, so a stop leaves no count pending.
    Private Sub surPlanche(action As MethodInvoker)
        If Not planche.InvokeRequired Then action() Else planche.BeginInvoke(New MethodInvoker(Sub() If theBall.Visible Then action()))
    End Sub

    Private Sub placer(pos As Point)
        ici = pos
        surPlanche(Sub() theBall.Location = pos)
    End Sub

    Public Sub setbThread(abThread As Boolean)
        Me.bThread = abThread
    End Sub

    Sub Traitement()
        compteur = compteur + 1
        Dim i As Integer = 0
        Dim nb As Integer
        Dim curY As Integer
        Dim curX As Integer = 0

        nb = planche.getNbNails()
        ' While Cache1 is shown, the path is computed without animation and the ball jumps
        ' straight to the last row.
        If planche.Cache1.Visible Then ' Method 0 : passage rapide

            Dim pos As Point = ici
            curX = pos.X
            ' Each pass is one nail row, 9 pixels left or right.
            While i < nb
                If Rand(0, 1) = 0 Then
                    ' At the left wall, X 110, a left step bounces one step right to 119.
                    If curX = 110 Then
                        curX = 119
                    Else
                        curX -= 9
                    End If
                Else
                    ' At the right wall, X 542, a right step bounces one step left to 533.
                    If curX = 542 Then
                        curX = 533
                    Else
                        curX += 9
                    End If
                End If
                i += 1
                wait(1)
            End While

            pos.Y = 278
            pos.X = curX
            placer(pos)
        Else ' Method 2 : animations


            ' Display the ball on the top wall
            moveBallEnt()

            ' Randomly display the ball on the left or on the right at each row of Nails
            Randomize()

            ' Rand returns a whole Long, so this is true only when it returns 1.
            While i < nb : If Rand(0, 1) > 0.5 Then
                    ' This branch normally goes left and is forced right at or left of X 119.
                    If ici.X <= 119 Then : moveBallRight() : Else : moveBallLeft()
                    End If
                Else
                    ' This branch normally goes right and is forced left at or beyond X 542.
                    If ici.X >= 542 Then : moveBallLeft() : Else : moveBallRight()
                    End If
                End If
                i += 1
            End While
        End If

        ' When the ball arrives on the last row, display it behind a case.
        ' Example : if the ball is placed on the 3rd case, find the next case available
        goDownColumn()
        surPlanche(Sub() theBall.Visible = False)
    End Sub

    ' *** ***************************************************************
    ' *** Top wall descending
    ' *** ***************************************************************
    ' Put the ball on the top wall

    Function moveBallEnt() As Boolean
        Dim tabPos(3) As Point
        Dim j As Integer
        Dim curY As Integer
        Dim curX As Integer

        ' A shared setting; the ball's Location itself is set on the board's thread (placer).
        Control.CheckForIllegalCrossThreadCalls = False
        curX = ici.X
        tabPos(0) = New Point(curX, 6)
        tabPos(1) = New Point(curX, 20)

        For j = 0 To 1
            placer(tabPos(j))
            wait(vitessePourUneBille)
        Next j
    End Function

    Function moveBallLeft() As Boolean
        Dim tabPos(6) As Point
        Dim j As Integer
        Dim curY As Integer
        Dim curX As Integer

        Control.CheckForIllegalCrossThreadCalls = False
        curX = ici.X
        curY = ici.Y
        ' Per row the frames go (0,+6), (-9,+8), (-9,+18), a net move of 9 across and 18 down.
        tabPos(0) = New Point(curX, curY + 6)
        tabPos(1) = New Point(curX - 9, curY + 8)
        tabPos(2) = New Point(curX - 9, curY + 18)
        For j = 0 To 2
            placer(tabPos(j))
            wait(vitessePourUneBille)
        Next j
    End Function

    Function moveBallRight() As Boolean
        Dim tabPos(6) As Point
        Dim j As Integer
        Dim curY As Integer
        Dim curX As Integer

        Control.CheckForIllegalCrossThreadCalls = False
        curX = ici.X
        curY = ici.Y
        tabPos(0) = New Point(curX, curY + 6)
        tabPos(1) = New Point(curX + 9, curY + 8)
        tabPos(2) = New Point(curX + 9, curY + 18)
        For j = 0 To 2
            placer(tabPos(j))
            wait(vitessePourUneBille)
        Next j
    End Function

    Sub goDownColumn()
        Dim curY As Integer
        Dim nb As Integer
        Dim i As Integer

        Dim pas As Short = 40
        ' Columns are 18 pixels wide from X 110. X 128 gives 2; X 119 gives 1.5, which CInt rounds
        ' to even, giving 2.
        Dim iColumn As Integer = CInt((ici.X - 110) / 18 + 1) ' in which column is the ball ?
        ' With Cache2 and Cache3 both shown, the ball is counted without the drop animation.
        If planche.Cache2.Visible And planche.Cache3.Visible Then
            surPlanche(Sub() planche.addBall(iColumn))
        Else
            ' The drop moves in 40-pixel steps plus a remainder and stops 40 pixels above
            ' posStopBall.
            nb = planche.posStopBall(iColumn) - ici.Y - pas
            While nb > pas
                curY = ici.Y + pas
                placer(New Point(ici.X, curY))
                wait(20)
                nb -= pas
            End While
            curY = ici.Y + nb
            placer(New Point(ici.X, curY))
            surPlanche(Sub() planche.addBall(iColumn))
        End If
    End Sub

End Class
