' Holds the Galton board form's shared state (two timers, parallel arrays of ball images, threads
' and Ball objects, nail rows) along with its construction and disposal.
Imports System.Threading
Imports System.Text.RegularExpressions
Imports System.Math
Imports math_stat
Imports EllipseProtect
Imports System.ComponentModel

Partial Public Class plancheGalton
    Inherits System.Windows.Forms.Form

    Dim courbe_gauss As Integer = 0

    Private timer As New System.Windows.Forms.Timer()
    Private timer2 As New System.Windows.Forms.Timer()
    ''' <summary>
    ''' VB array bounds are inclusive, so each of these arrays has 1001 slots, indices 0 to 1000.
    ''' </summary>
    Private tabBall(1000) As PictureBox
    Private tabThread(1000) As String
    Private tab1(24), tab2(24), tab3(24) As PictureBox
    Private theRunningThreads(1000) As Thread
    Private theRunningBalls(1000) As Ball
    Private theNailLines(14) As PictureBox
    ''' <summary>
    ''' The anchored pattern accepts only whole strings of digits: "42" matches, while "" and "4a"
    ''' do not.
    ''' </summary>
    Private regExpr As Regex = New Regex("^\d+$")

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
