''' <summary>
''' Holds the program-wide state shared by the simulator's forms and routines: day and month
''' counters, production figures, control-chart buffers, chart factors, grid cell styles and two
''' EWMA chart records. Init_PF must run before Initialisation, because Initialisation copies
''' List_Prod(1) into Prod_Jour. Initialisation then sets starting values and tables and ends by
''' calling init_EWMA, which seeds each EWMA chart from Tab_X, so Tab_X has to be filled first.
''' extrait_nom_fichier is a standalone helper that cuts a path down to its last segment.
''' </summary>
Module Déclarations_générales
    Public Demo As Boolean = True
    Public Const Titre As String = "BRIRENEX : Simulateur de traitement de surface "
    Public projet_path_data As String
    Public Client As String
    Public Jour As Integer
    Public numjour As Integer
    Public Nb_Jour As Short
    Public Ph1 As Double, PH2 As Double, Ph1init As Double, ph2init As Double
    Public Prod As Short
    Public Listjour(5) As String
    Public Total_prod As Double
    Public Prod_Jour As Short
    Public Piece_cont As Double
    Public Tab_val() As Double
    Public Tab_regl() As String
    Public profondeur As Double
    Public Piece_aff As Short
    Public Cout As Object
    Public coutQ As Double
    Public List_Prod(99) As Integer
    Public Hmax_prof As Short
    Public Hmin_prof As Short
    Public Moy_prof As Object
    Public Mois As Short
    Public t As Double
    Public result As Short
    Public Msg As String
    Public MsgBoxName As String
    Public qlen As Short
    ''' <summary>
    ''' Indexed by sample number, then a second index, then a chart index; Initialisation zeroes
    ''' only rows 1 to 50 with second index 1, for charts 1 to 3.
    ''' </summary>
    Public Tab_carte(0 To 100, 7, 3) As Double
    Public Tab_S(3) As Double
    ''' <summary>
    ''' Slots 1 to 3 are used; slots 2 and 3 also seed EWMA charts 1 and 2 in init_EWMA.
    ''' </summary>
    Public Tab_X(3) As Double
    ''' <summary>
    ''' A2, D4 and d2 are filled for subgroup sizes 2 to 6 with the usual X-bar and R chart factors;
    ''' indexes 0 and 1 stay 0.
    ''' </summary>
    Public A2(6) As Double
    Public D4(6) As Double
    Public d2(6) As Double
    Public Elargissement(3) As Double
    Public Const NumLic As Short = 7
    Public SonOK As Boolean
    Public cleOK As Boolean
    Public Taille_ech As Short
    Public nb_echant As Short
    Public Position_curseur As Short
    Public Masque_carte As Short
    Public Vérification As Short
    Public Cm As Double
    Public Message As Short
    ''' <summary>
    ''' Entries 1 and 2 are the charts in use; init_EWMA reallocates the array and drops any
    ''' previous contents.
    ''' </summary>
    Public CarteEWMA(2) As cew
    Public dir_sauvegarde As String = ""
    Public Dir_général As String
    Public Nb_ds_ewma As Short
    Public Lambda As Double
    Public Nb_ds_ech As Short
    Public NomClient As String
    Public red As New SourceGrid.Cells.Views.Cell
    Public Yellow As New SourceGrid.Cells.Views.Cell
    Public green As New SourceGrid.Cells.Views.Cell
    Public gris As New SourceGrid.Cells.Views.Cell
    Public blanc As New SourceGrid.Cells.Views.Cell
    Public cyan As New SourceGrid.Cells.Views.Cell
    Public productionfaites As Boolean = False
    ''' <summary>
    ''' All arrays in one record are indexed by the same point number, 0 to 200 after init_EWMA.
    ''' </summary>
    Public Structure cew
        Dim X() As Double
        Dim M() As Double
        Dim R() As Double
        Dim CalcMi() As Boolean
        Dim CalcRi() As Boolean
        Dim Intervention() As String
        Dim NumPiece() As Short
    End Structure
    ''' <summary>
    ''' VBFixedArray only describes the size for file I/O; Initialize must be called to allocate
    ''' Histo with 26 slots, 0 to 25, before use.
    ''' </summary>
    Public Structure tab_histo
        <VBFixedArray(25)> Dim Histo() As Double
        Public Sub Initialize()
            ReDim Histo(25)
        End Sub
    End Structure
    Public Sub Init_PF()
        Dim i As Short
        For i = 1 To 99
            ' Each day's output is 250 plus the value from math_stat.gauss(75), truncated by Int
            ' and floored at 0; slot 0 is never set.
            List_Prod(i) = Int(250 + math_stat.Math_stat.gauss(75))
            If List_Prod(i) < 0 Then
                List_Prod(i) = 0
            End If
        Next i
    End Sub
    Public Sub Initialisation()
        Dim i As Short
        Dim j As Object
        red.BackColor = Color.OrangeRed
        red.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        Yellow.BackColor = Color.LightYellow
        Yellow.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        green.BackColor = Color.LightGreen
        green.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        gris.BackColor = Color.LightSlateGray
        gris.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        blanc.BackColor = Color.WhiteSmoke
        blanc.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        cyan.BackColor = Color.LightCyan
        cyan.TextAlignment = DevAge.Drawing.ContentAlignment.MiddleCenter
        Jour = 1
        numjour = 1
        Nb_Jour = 1
        Mois = 1
        Ph1init = 4.5
        ph2init = 6
        Total_prod = 0
        Prod_Jour = 0
        Cout = 0
        ' Prod_Jour is 0 unless Init_PF has already filled List_Prod.
        Prod_Jour = List_Prod(1)
        Cm = 1.7
        Elargissement(1) = 0
        Tab_S(1) = 0.66666
        Tab_X(1) = 7
        Tab_S(2) = 0.14
        Tab_X(2) = 4.5
        Tab_S(3) = 0.12
        Tab_X(3) = 6
        Taille_ech = 5
        For i = 1 To 50
            For j = 1 To 3
                Tab_carte(i, 1, j) = 0
            Next j
        Next i
        nb_echant = 0
        D4(2) = 3.267
        D4(3) = 2.574
        D4(4) = 2.282
        D4(5) = 2.114
        D4(6) = 2.004
        A2(2) = 1.88
        A2(3) = 1.023
        A2(4) = 0.729
        A2(5) = 0.577
        A2(6) = 0.483
        d2(2) = 1.128
        d2(3) = 1.693
        d2(4) = 2.059
        d2(5) = 2.32
        d2(6) = 2.534
        Message = 0
        Vérification = 0
        Masque_carte = -1
        init_EWMA()
    End Sub
    Public Function extrait_nom_fichier(ByRef Text As String) As String
        Dim MidText As Object
        Dim i As Short
        MidText = ""
        ' Walks backward from the last character and stops at the first backslash, so
        ' C:\data\run.txt gives run.txt; text with no backslash is returned whole and empty text
        ' gives an empty string.
        For i = Len(Text) To 1 Step -1
            If Mid(Text, i, 1) <> "\" Then
                MidText = Mid(Text, i, 1) + MidText
            Else
                Exit For
            End If
        Next i
        extrait_nom_fichier = MidText
    End Function
    Public Sub init_EWMA()
        Dim i, j As Object
        Nb_ds_ewma = 0
        Lambda = 0.15
        ReDim CarteEWMA(2)
        For i = 1 To 2
            ReDim CarteEWMA(i).CalcMi(200)
            ReDim CarteEWMA(i).CalcRi(200)
            ReDim CarteEWMA(i).M(200)
            ReDim CarteEWMA(i).X(200)
            ReDim CarteEWMA(i).R(200)
            ReDim CarteEWMA(i).Intervention(200)
            ReDim CarteEWMA(i).NumPiece(200)
            For j = 1 To 200
                CarteEWMA(i).CalcMi(j) = True
                CarteEWMA(i).CalcRi(j) = True
            Next j
            ' Every point is marked for computing both values except the first range point of each
            ' chart.
            CarteEWMA(i).CalcRi(1) = False
            ' Seeds the starting average: chart 1 with Tab_X(2) = 4.5 and chart 2 with Tab_X(3) =
            ' 6, as set by Initialisation.
            CarteEWMA(i).M(0) = Tab_X(i + 1)
        Next i
    End Sub
End Module
