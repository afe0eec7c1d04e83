''' <summary>
''' Tests the State type, which keeps area codes in the order they were added and reads them back
''' through its default indexer. Its numeric setters take only values from 1 up to, but not
''' including, their type's MaxValue, and EnteredUnion rejects Date.MaxValue. A rejected assignment
''' throws ArgumentException and keeps the previous value.
''' </summary>
Public Class StateTests

    <Fact>
    Public Sub AreaCodesReadBackInTheOrderAdded()
        Dim someState As New State("Alaska", "AK", "Juneau", 733391)
        someState.AddAreaCode(907)
        someState.AddAreaCodes({212, 718})
        someState.AddAreaCode(303)
        ' AddAreaCodes appends its array in order between the single adds, so indexes 0 to 3 read
        ' 907, 212, 718, 303.
        Assert.Equal({907, 212, 718, 303}, Enumerable.Range(0, 4).Select(Function(i) someState(i)))
    End Sub

    ' Sets 1, then checks that 0, a negative value and maxValue throw and leave 1 in place.
    Private Shared Sub AssertTakesOnlyOneToBelowMax(ByVal setValue As Action(Of Long), ByVal getValue As Func(Of Long), ByVal maxValue As Long)
        setValue(1)
        Assert.Equal(1L, getValue())
        ' Zero and a negative value test the lower bound, and maxValue tests the upper one. After
        ' each rejected assignment the value must still read 1.
        For Each badValue In {0L, -5L, maxValue}
            Assert.Throws(Of ArgumentException)(Sub() setValue(badValue))
            Assert.Equal(1L, getValue())
        Next
    End Sub

    <Fact>
    Public Sub NumericSettersTakeOnlyOneToBelowTheirMaxValue()
        Dim someState As New State()
        AssertTakesOnlyOneToBelowMax(Sub(v) someState.Population = v, Function() someState.Population, Long.MaxValue)
        AssertTakesOnlyOneToBelowMax(Sub(v) someState.AreaSquareMiles = v, Function() someState.AreaSquareMiles, Long.MaxValue)
        AssertTakesOnlyOneToBelowMax(Sub(v) someState.WaterSquareMiles = v, Function() someState.WaterSquareMiles, Long.MaxValue)
        AssertTakesOnlyOneToBelowMax(Sub(v) someState.LandSquareMiles = v, Function() someState.LandSquareMiles, Long.MaxValue)
        ' Integer.MaxValue fits through CInt without overflow, so the setter itself, not the
        ' conversion, must throw.
        AssertTakesOnlyOneToBelowMax(Sub(v) someState.NumberOfCounties = CInt(v), Function() someState.NumberOfCounties, Integer.MaxValue)
    End Sub

    <Fact>
    Public Sub EnteredUnionRejectsDateMaxValue()
        Dim someState As New State()
        someState.EnteredUnion = New Date(1959, 1, 3)
        Assert.Throws(Of ArgumentException)(Sub() someState.EnteredUnion = Date.MaxValue)
        Assert.Equal(New Date(1959, 1, 3), someState.EnteredUnion)
    End Sub

End Class
