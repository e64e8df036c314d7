Imports Xunit

''' <summary>
''' The tables that the calculators round with: a value on a shared boundary takes the lower case.
''' </summary>
Public Class RulesTests

    <Fact>
    Public Sub RoundUpOnE12AndE24()
        ' 82 gives 8 and 82,5 gives 10; 100 gives 10 and 100,5 gives 12; 495 gives 56. Anything
        ' above 1000, and any negative value, gives 0.
        For Each geval In {({82.0, 8}), ({82.5, 10}), ({100.0, 10}), ({100.5, 12}), ({495.0, 56}), ({1000.0, 100}), ({1001.0, 0}), ({-1.0, 0})}
            Assert.Equal(CSng(geval(1)), eWeerstandE12(geval(0)))
        Next
        ' The E24 table shows the same pattern: 200 stays 20, 201 goes to 22, and 495 gives 51.
        For Each geval In {({91.0, 9}), ({95.0, 10}), ({200.0, 20}), ({201.0, 22}), ({495.0, 51}), ({1000.0, 100}), ({1001.0, 0}), ({-1.0, 0})}
            Assert.Equal(CSng(geval(1)), eWeerstandE24(geval(0)))
        Next
    End Sub

    <Fact>
    Public Sub RoundDownOnE12AndE24()
        ' Rounding down on E12: 120 gives 10 and 121 gives 12, and 495 gives 47. Out of range it
        ' returns 100, not the 0 returned when rounding up.
        For Each geval In {({100.0, 8}), ({120.0, 10}), ({121.0, 12}), ({495.0, 47}), ({1000.0, 82}), ({1001.0, 100}), ({-1.0, 100})}
            Assert.Equal(CSng(geval(1)), eWeerstandOE12(geval(0)))
        Next
        ' E24 rounding down: 110 gives 10, 111 gives 11, and 1000 gives 91.
        For Each geval In {({100.0, 9}), ({110.0, 10}), ({111.0, 11}), ({495.0, 47}), ({1000.0, 91}), ({1001.0, 100}), ({-1.0, 100})}
            Assert.Equal(CSng(geval(1)), eWeerstandOE24(geval(0)))
        Next
    End Sub

    <Fact>
    Public Sub PowerRatingIsTheNextOneUp()
        ' A value equal to a rating keeps it, and 0,55 moves up to 0,6. Above 100 W, or below
        ' zero, the result is 0.
        For Each geval In {({0.125, 0.125}), ({0.2, 0.25}), ({0.25, 0.25}), ({0.3, 0.5}), ({0.55, 0.6}), ({0.9, 1.0}), ({1.5, 2.0}),
                           ({3.0, 5.0}), ({7.0, 10.0}), ({20.0, 25.0}), ({30.0, 50.0}), ({100.0, 100.0}), ({101.0, 0.0}), ({-1.0, 0.0})}
            Assert.Equal(CSng(geval(1)), WaardeVermogenWeerstand(geval(0)))
        Next
    End Sub

    <Fact>
    Public Sub ColourRings()
        ' Digits 0 to 9 in colour-code order; 10 has no colour and gives Color.Empty.
        Dim kleuren = {Color.Black, Color.Brown, Color.Red, Color.Orange, Color.Yellow, Color.Green, Color.Blue, Color.Violet, Color.Gray, Color.White}
        For cijfer = 0 To 9
            Assert.Equal(kleuren(cijfer), kleurcodeRingEen(cijfer))
            Assert.Equal(kleuren(cijfer), kleurcodeRingTwee(cijfer))
        Next
        Assert.Equal(Color.Empty, kleurcodeRingEen(10))
        Assert.Equal(Color.Empty, kleurcodeRingTwee(10))
        ' Ring three is shifted by three: 3 gives black and 10 gives violet, while 1 and 2 give
        ' gray and white, and 0 and 11 give Empty.
        For macht = 3 To 10
            Assert.Equal(kleuren(macht - 3), kleurcodeRingDrie(macht))
        Next
        Assert.Equal(Color.Gray, kleurcodeRingDrie(1))
        Assert.Equal(Color.White, kleurcodeRingDrie(2))
        Assert.Equal(Color.Empty, kleurcodeRingDrie(0))
        Assert.Equal(Color.Empty, kleurcodeRingDrie(11))
    End Sub
End Class
