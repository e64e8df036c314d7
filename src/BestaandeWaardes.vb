''' <summary>
''' Rounds a number to an entry of one of two fixed value tables, or a power figure to an entry of a
''' fixed list, by testing ranges in a Select Case where the first matching range wins.
''' eWeerstandE12 and eWeerstandE24 round up, giving one tenth of the upper bound of the range that
''' holds the value, so 130 gives 15. eWeerstandOE12 and eWeerstandOE24 pair each range with the
''' entry one step lower, so 130 gives 12, and they send anything outside their ranges to 100. Each
''' function stands alone, rebuilds its table on every call and shares no state.
''' </summary>
Module BestaandeWaardes
    ''' <summary>
    ''' Returns one tenth of the upper bound of the first range holding waarde. For example, 130
    ''' falls in 120 To 150 and gives 15, while a boundary value such as 120 is caught by the
    ''' earlier 100 To 120 and gives 12. waarde has no declared type, so it arrives as Object and is
    ''' compared by late binding. Below 0 or above 1000 no case matches, and the function returns
    ''' Single's default of 0.
    ''' </summary>
    Public Function eWeerstandE12(ByVal waarde) As Single
        ' Fourteen entries, indices 0 to 13, filled afresh on each call; index 0 answers the whole
        ' 0 To 82 band.
        Dim Standaardweerstand(13) As Integer
        Standaardweerstand(0) = 8
        Standaardweerstand(1) = 10
        Standaardweerstand(2) = 12
        Standaardweerstand(3) = 15
        Standaardweerstand(4) = 18
        Standaardweerstand(5) = 22
        Standaardweerstand(6) = 27
        Standaardweerstand(7) = 33
        Standaardweerstand(8) = 39
        Standaardweerstand(9) = 47
        Standaardweerstand(10) = 56
        Standaardweerstand(11) = 68
        Standaardweerstand(12) = 82
        Standaardweerstand(13) = 100


        ' Neighbouring ranges share their end points, and Select Case takes the first match, so 82
        ' returns 8, not 10.
        Select Case waarde
            Case 0 To 82
                eWeerstandE12 = Standaardweerstand(0)
            Case 82 To 100
                eWeerstandE12 = Standaardweerstand(1)
            Case 100 To 120
                eWeerstandE12 = Standaardweerstand(2)
            Case 120 To 150
                eWeerstandE12 = Standaardweerstand(3)
            Case 150 To 180
                eWeerstandE12 = Standaardweerstand(4)
            Case 180 To 220
                eWeerstandE12 = Standaardweerstand(5)
            Case 220 To 270
                eWeerstandE12 = Standaardweerstand(6)
            Case 270 To 330
                eWeerstandE12 = Standaardweerstand(7)
            Case 330 To 390
                eWeerstandE12 = Standaardweerstand(8)
            Case 390 To 470
                eWeerstandE12 = Standaardweerstand(9)
            Case 470 To 560
                eWeerstandE12 = Standaardweerstand(10)
            Case 560 To 680
                eWeerstandE12 = Standaardweerstand(11)
            Case 680 To 820
                eWeerstandE12 = Standaardweerstand(12)
            Case 820 To 1000
                eWeerstandE12 = Standaardweerstand(13)
        End Select
    End Function

    ''' <summary>
    ''' Uses the same rounding-up scheme over a 26-entry table. For example, 430 falls in 390 To 430
    ''' and gives 43, while 431 falls in 430 To 470 and gives 47. Values outside 0 To 1000 match
    ''' nothing and return 0.
    ''' </summary>
    Public Function eWeerstandE24(ByVal waarde) As Single
        Dim Standaardweerstand(25) As Integer
        Standaardweerstand(0) = 9
        Standaardweerstand(1) = 10
        Standaardweerstand(2) = 11
        Standaardweerstand(3) = 12
        Standaardweerstand(4) = 13
        Standaardweerstand(5) = 15
        Standaardweerstand(6) = 16
        Standaardweerstand(7) = 18
        Standaardweerstand(8) = 20
        Standaardweerstand(9) = 22
        Standaardweerstand(10) = 24
        Standaardweerstand(11) = 27
        Standaardweerstand(12) = 30
        Standaardweerstand(13) = 33
        Standaardweerstand(14) = 36
        Standaardweerstand(15) = 39
        Standaardweerstand(16) = 43
        Standaardweerstand(17) = 47
        Standaardweerstand(18) = 51
        Standaardweerstand(19) = 56
        Standaardweerstand(20) = 62
        Standaardweerstand(21) = 68
        Standaardweerstand(22) = 75
        Standaardweerstand(23) = 82
        Standaardweerstand(24) = 91
        Standaardweerstand(25) = 100


        Select Case waarde
            Case 0 To 91
                eWeerstandE24 = Standaardweerstand(0)
            Case 91 To 100
                eWeerstandE24 = Standaardweerstand(1)
            Case 100 To 110
                eWeerstandE24 = Standaardweerstand(2)
            Case 110 To 120
                eWeerstandE24 = Standaardweerstand(3)
            Case 120 To 130
                eWeerstandE24 = Standaardweerstand(4)
            Case 130 To 150
                eWeerstandE24 = Standaardweerstand(5)
            Case 150 To 160
                eWeerstandE24 = Standaardweerstand(6)
            Case 160 To 180
                eWeerstandE24 = Standaardweerstand(7)
            Case 180 To 200
                eWeerstandE24 = Standaardweerstand(8)
            ' This range overlaps the one above. Because 180 To 200 is tested first, only values
            ' above 200 and up to 220 reach it and get 22.
            Case 180 To 220
                eWeerstandE24 = Standaardweerstand(9)
            Case 220 To 240
                eWeerstandE24 = Standaardweerstand(10)
            Case 240 To 270
                eWeerstandE24 = Standaardweerstand(11)
            Case 270 To 300
                eWeerstandE24 = Standaardweerstand(12)
            Case 300 To 330
                eWeerstandE24 = Standaardweerstand(13)
            Case 330 To 360
                eWeerstandE24 = Standaardweerstand(14)
            Case 360 To 390
                eWeerstandE24 = Standaardweerstand(15)
            Case 390 To 430
                eWeerstandE24 = Standaardweerstand(16)
            Case 430 To 470
                eWeerstandE24 = Standaardweerstand(17)
            Case 470 To 510
                eWeerstandE24 = Standaardweerstand(18)
            Case 510 To 560
                eWeerstandE24 = Standaardweerstand(19)
            Case 560 To 620
                eWeerstandE24 = Standaardweerstand(20)
            Case 620 To 680
                eWeerstandE24 = Standaardweerstand(21)
            Case 680 To 750
                eWeerstandE24 = Standaardweerstand(22)
            Case 750 To 820
                eWeerstandE24 = Standaardweerstand(23)
            Case 820 To 910
                eWeerstandE24 = Standaardweerstand(24)
            Case 910 To 1000
                eWeerstandE24 = Standaardweerstand(25)
        End Select
    End Function

    ''' <summary>
    ''' Rounds down instead, because each range is paired with the table entry one index lower than
    ''' in eWeerstandE24. For example, 130 falls in 120 To 130 and gives 12, and 125 also gives 12.
    ''' Every value from 0 to 100 gives 9.
    ''' </summary>
    Public Function eWeerstandOE24(ByVal waarde) As Single
        Dim Standaardweerstand(25) As Integer
        Standaardweerstand(0) = 9
        Standaardweerstand(1) = 10
        Standaardweerstand(2) = 11
        Standaardweerstand(3) = 12
        Standaardweerstand(4) = 13
        Standaardweerstand(5) = 15
        Standaardweerstand(6) = 16
        Standaardweerstand(7) = 18
        Standaardweerstand(8) = 20
        Standaardweerstand(9) = 22
        Standaardweerstand(10) = 24
        Standaardweerstand(11) = 27
        Standaardweerstand(12) = 30
        Standaardweerstand(13) = 33
        Standaardweerstand(14) = 36
        Standaardweerstand(15) = 39
        Standaardweerstand(16) = 43
        Standaardweerstand(17) = 47
        Standaardweerstand(18) = 51
        Standaardweerstand(19) = 56
        Standaardweerstand(20) = 62
        Standaardweerstand(21) = 68
        Standaardweerstand(22) = 75
        Standaardweerstand(23) = 82
        Standaardweerstand(24) = 91
        Standaardweerstand(25) = 100


        Select Case waarde
            Case 0 To 100
                Return Standaardweerstand(0)
            Case 100 To 110
                Return Standaardweerstand(1)
            Case 110 To 120
                Return Standaardweerstand(2)
            Case 120 To 130
                Return Standaardweerstand(3)
            Case 130 To 150
                Return Standaardweerstand(4)
            Case 150 To 160
                Return Standaardweerstand(5)
            Case 160 To 180
                Return Standaardweerstand(6)
            Case 180 To 200
                Return Standaardweerstand(7)
            Case 200 To 220
                Return Standaardweerstand(8)
            Case 220 To 240
                Return Standaardweerstand(9)
            Case 240 To 270
                Return Standaardweerstand(10)
            Case 270 To 300
                Return Standaardweerstand(11)
            Case 300 To 330
                Return Standaardweerstand(12)
            Case 330 To 360
                Return Standaardweerstand(13)
            Case 360 To 390
                Return Standaardweerstand(14)
            Case 390 To 430
                Return Standaardweerstand(15)
            Case 430 To 470
                Return Standaardweerstand(16)
            Case 470 To 510
                Return Standaardweerstand(17)
            Case 510 To 560
                Return Standaardweerstand(18)
            Case 560 To 620
                Return Standaardweerstand(19)
            Case 620 To 680
                Return Standaardweerstand(20)
            Case 680 To 750
                Return Standaardweerstand(21)
            Case 750 To 820
                Return Standaardweerstand(22)
            Case 820 To 910
                Return Standaardweerstand(23)
            Case 910 To 1000
                Return Standaardweerstand(24)
            ' Negatives, values above 1000 and anything else left unmatched land here and return
            ' 100 rather than 0.
            Case Else
                Return Standaardweerstand(25)
        End Select
    End Function

    ''' <summary>
    ''' Works as the round-down counterpart of eWeerstandE12, with the same shifted pairing. For
    ''' example, 130 falls in 120 To 150 and returns 12, 150 itself also returns 12, and 151 returns
    ''' 15.
    ''' </summary>
    Public Function eWeerstandOE12(ByVal waarde) As Single
        Dim Standaardweerstand(13) As Integer
        Standaardweerstand(0) = 8
        Standaardweerstand(1) = 10
        Standaardweerstand(2) = 12
        Standaardweerstand(3) = 15
        Standaardweerstand(4) = 18
        Standaardweerstand(5) = 22
        Standaardweerstand(6) = 27
        Standaardweerstand(7) = 33
        Standaardweerstand(8) = 39
        Standaardweerstand(9) = 47
        Standaardweerstand(10) = 56
        Standaardweerstand(11) = 68
        Standaardweerstand(12) = 82
        Standaardweerstand(13) = 100


        Select Case waarde
            ' This one range covers what eWeerstandE12 splits into its 8 and 10 bands, so every
            ' value from 0 to 100 returns 8.
            Case 0 To 100
                Return Standaardweerstand(0)

            Case 100 To 120
                Return Standaardweerstand(1)
            Case 120 To 150
                Return Standaardweerstand(2)
            Case 150 To 180
                Return Standaardweerstand(3)
            Case 180 To 220
                Return Standaardweerstand(4)
            Case 220 To 270
                Return Standaardweerstand(5)
            Case 270 To 330
                Return Standaardweerstand(6)
            Case 330 To 390
                Return Standaardweerstand(7)
            Case 390 To 470
                Return Standaardweerstand(8)
            Case 470 To 560
                Return Standaardweerstand(9)
            Case 560 To 680
                Return Standaardweerstand(10)
            Case 680 To 820
                Return Standaardweerstand(11)
            Case 820 To 1000
                Return Standaardweerstand(12)
            ' Negative values and values above 1000 land here and get 100.
            Case Else
                Return Standaardweerstand(13)

        End Select
    End Function


    ''' <summary>
    ''' Returns the smallest listed power value at or above eVermogen. For example, 0.3 falls in 1/4
    ''' To 1/2 and gives 0.5, and exactly 0.125 is caught by 0 To 1/8 and gives 0.125. The /
    ''' operator evaluates the fractions as Double, and they are narrowed to Single on return, so
    ''' 3/5 comes back as the nearest Single to 0.6.
    ''' </summary>
    Public Function WaardeVermogenWeerstand(ByVal eVermogen) As Single
        Select Case eVermogen
            Case 0 To 1 / 8
                Return 1 / 8
            Case 1 / 8 To 1 / 4
                Return 1 / 4
            Case 1 / 4 To 1 / 2
                Return 1 / 2
            ' The 3/5 step sits between 1/2 and 1. Inputs above 0.5 up to 0.6 get 0.6, and inputs
            ' above 0.6 up to 1 get 1.
            Case 1 / 2 To 3 / 5
                Return 3 / 5
            Case 3 / 5 To 1
                Return 1
            Case 1 To 2
                Return 2
            Case 2 To 5
                Return 5
            Case 5 To 10
                Return 10
            Case 10 To 25
                Return 25
            Case 25 To 50
                Return 50
            Case 50 To 100
                Return 100
        End Select
        ' This line is reached only when no case matched, which means a negative value or one
        ' above 100.
        Return 0
    End Function
End Module
