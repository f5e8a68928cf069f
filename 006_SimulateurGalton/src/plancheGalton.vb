Imports math_stat
Imports System.Runtime.InteropServices

Partial Public Class plancheGalton
    Inherits System.Windows.Forms.Form

    '############ Variables ##############
    Dim bigLine As Image
    Dim smallLine As Image
    Dim imageBall As Image
    ''' <summary>
    ''' One As clause covers the whole list, so all four are Double, and any name added here becomes
    ''' Double too.
    ''' </summary>
    Public moy, sig, mini, maxi As Double
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control to the
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Label17 As Label
    Friend WithEvents BtGauche As Button
    Friend WithEvents BtDroite As Button
    Friend WithEvents sigma As Label
    Friend WithEvents Button1 As Button
    Dim sd1 As SD

    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Entonnoir As PictureBox
    Friend WithEvents Label9 As Label
    Friend WithEvents BtCacheOff3 As Button
    Friend WithEvents BtCacheOn3 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents BtCacheOff2 As Button
    Friend WithEvents BtCacheOn2 As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents BtCacheOff1 As Button
    Friend WithEvents BtCacheOn1 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents BtOffL2 As Button
    Friend WithEvents BtOnL2 As Button
    Friend WithEvents BtOffL1 As Button
    Friend WithEvents BtOnL1 As Button
    Friend WithEvents Cache1 As PictureBox
    Friend WithEvents Cache3 As PictureBox
    Friend WithEvents Cache2 As PictureBox
    Friend WithEvents Barre1 As PictureBox
    Friend WithEvents Barre2 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents clous13 As PictureBox
    Friend WithEvents clous14 As PictureBox
    Friend WithEvents clous12 As PictureBox
    Friend WithEvents clous11 As PictureBox
    Friend WithEvents clous10 As PictureBox
    Friend WithEvents clous9 As PictureBox
    Friend WithEvents clous8 As PictureBox
    Friend WithEvents clous7 As PictureBox
    Friend WithEvents clous6 As PictureBox
    Friend WithEvents clous5 As PictureBox
    Friend WithEvents clous4 As PictureBox
    Friend WithEvents clous3 As PictureBox
    Friend WithEvents clous2 As PictureBox
    Friend WithEvents clous1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents BtLancer As Button
    Friend WithEvents NbBalls As TextBox
    Friend WithEvents pb1tab1 As PictureBox
    Friend WithEvents PictureBox22 As PictureBox
    Friend WithEvents pb2tab1 As PictureBox
    Friend WithEvents pb3tab1 As PictureBox
    Friend WithEvents pb4tab1 As PictureBox
    Friend WithEvents pb5tab1 As PictureBox
    Friend WithEvents pb6tab1 As PictureBox
    Friend WithEvents pb7tab1 As PictureBox
    Friend WithEvents pb8tab1 As PictureBox
    Friend WithEvents pb9tab1 As PictureBox

    '######### the new variables for 1.3.7.
    'in order to accelerate the simulation, the structure is devided in two parts: the balls launched, and the balls actually rolling in the Galton table.
    Private theBall As Ball ' frequent callings : as variables in theThread
    ''' <summary>
    ''' A Thread object can be started only once, so each new run needs a new Thread instance.
    ''' </summary>
    Private theThread As Threading.Thread

    Private nbBall, nbTotalBall, indexBall As Integer 'indexBall is used to control the number of balls in the structure, number of balls actually on the green table, and the number of balls that have been launched
    Private nbNails As Integer 'to compute the y position of balls while dropping
    Private colBilles() As Image 'an array of colors from RED to WHITE (starting from down (WHITE) and rising up to the red)... this correponds to the slots where the balls are in order to draw the histogramm
    ''' <summary>
    ''' Kept apart from the array lengths, so each index must stay within its own array's bounds.
    ''' </summary>
    Private indexThreads, indexRunningBalls As Integer
    ''' <summary>
    ''' Public, so other classes can read and change this count.
    ''' </summary>
    Public total As Integer
    ''' <summary>
    ''' Both counters are Integer, so with VB overflow checks left on, a count past Integer.MaxValue
    ''' throws OverflowException.
    ''' </summary>
    Private ballsOnGround, ballsOnGroundOld As Integer

    '#######################################
End Class
