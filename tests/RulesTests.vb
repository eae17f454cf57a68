''' <summary>The rules in Module1 that need no database.</summary>
Public Class RulesTests

    <Fact>
    Public Sub NormSInv_CoversItsThreeRegionsAndRefusesOutOfRange()
        ' Lower tail, centre and upper tail; the tails mirror each other.
        Assert.Equal(-2.3263, Module1.NormSInv(0.01), 3)
        Assert.Equal(0.0, Module1.NormSInv(0.5), 9)
        Assert.Equal(1.96, Module1.NormSInv(0.975), 3)
        Assert.Equal(2.3263, Module1.NormSInv(0.99), 3)
        ' Probabilities above 1 or below 0 throw ArgumentException rather than returning a value.
        Assert.Throws(Of ArgumentException)(Function() Module1.NormSInv(1.5))
        Assert.Throws(Of ArgumentException)(Function() Module1.NormSInv(-0.1))
    End Sub

    <Fact>
    Public Sub Validdecimal_HonoursInclusiveAndExclusiveBounds()
        ' The last argument decides whether the bounds 5 and 10 themselves pass; text that is not
        ' a number gives False rather than throwing.
        Assert.True(Module1.validdecimal("5", 5, 10, True))
        Assert.True(Module1.validdecimal("10", 5, 10, True))
        Assert.False(Module1.validdecimal("5", 5, 10, False))
        Assert.False(Module1.validdecimal("10", 5, 10, False))
        Assert.True(Module1.validdecimal("0.5", 0, 1, False))
        Assert.False(Module1.validdecimal("abc", 0, 1, True))
    End Sub

    <Fact>
    Public Sub PadRight_PadsWithThePadCharacterAndKeepsLongText()
        ' Nothing pads like empty text to the full width, and text longer than the width comes
        ' back whole, not cut.
        Assert.Equal("    ", Module1.PadRight(Nothing, 4, " "))
        Assert.Equal("AB   ", Module1.PadRight("AB", 5, " "))
        Assert.Equal("AB000", Module1.PadRight("AB", 5, "0"))
        Assert.Equal("000", Module1.PadRight(Nothing, 3, "0"))
        Assert.Equal("ABCDEF", Module1.PadRight("ABCDEF", 3, " "))
    End Sub

End Class
