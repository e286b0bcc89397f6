' Checks how NullToString, NullToInt, NullToBool and the IsNullOrNothing helpers treat Nothing,
' DBNull.Value, a Nullable with no value and blank strings. It also checks that real values are
' converted rather than replaced by the fallback.
Imports ZaldeZa

''' <summary>
''' The Null-to-value rules of ZaldeZa's Utils module, on which the service calls and the
''' tester's error report rest.
''' </summary>
Public Class UtilsTests

    <Fact>
    Public Sub NullToString_GivesTheFallbackForEveryKindOfNull()
        Assert.Equal("x", Utils.NullToString(Nothing, "x"))
        Assert.Equal("x", Utils.NullToString(DBNull.Value, "x"))
        ' A Nullable with no value counts as null, just as Nothing and DBNull do.
        Assert.Equal("x", Utils.NullToString(New Integer?(), "x"))
        ' Without a fallback the result is an empty string.
        Assert.Equal("", Utils.NullToString(Nothing))
        Assert.Equal("abc", Utils.NullToString("abc", "x"))
        Assert.Equal("42", Utils.NullToString(42, "x"))
    End Sub

    <Fact>
    Public Sub NullToInt_DefaultsToMinusOneAndConvertsValues()
        ' Without a fallback a null gives -1.
        Assert.Equal(-1, Utils.NullToInt(Nothing))
        Assert.Equal(0, Utils.NullToInt(DBNull.Value, 0))
        Assert.Equal(7, Utils.NullToInt("7"))
        ' A value that cannot be converted throws InvalidCastException rather than giving the
        ' fallback.
        Assert.Throws(Of InvalidCastException)(Function() Utils.NullToInt("abc"))
    End Sub

    <Fact>
    Public Sub NullToBool_ConvertsValuesAndFallsBackOnNulls()
        Assert.True(Utils.NullToBool(Nothing, True))
        Assert.True(Utils.NullToBool(New Boolean?(), True))
        Assert.True(Utils.NullToBool("True"))
        Assert.True(Utils.NullToBool(1))
        ' A Nullable holding False is a value, so the fallback True is ignored.
        Assert.False(Utils.NullToBool(New Boolean?(False), True))
        Assert.Throws(Of InvalidCastException)(Function() Utils.NullToBool("forse"))
    End Sub

    <Fact>
    Public Sub IsNullOrNothing_CountsBlankStringsOnlyWhenAsked()
        Assert.True(Utils.IsNullOrNothing(DBNull.Value))
        Assert.True(Utils.IsNullOrNothing(New Date?()))
        ' Whitespace counts as null only when the second argument is True, and zero is not blank
        ' even then.
        Assert.False(Utils.IsNullOrNothing("   "))
        Assert.True(Utils.IsNullOrNothing("   ", True))
        Assert.False(Utils.IsNullOrNothing(0, True))
        Assert.True(Utils.IsNullOrNothingOrEmptyString(""))
        Assert.True(Utils.IsNullOrNothingOrEmptyString("  "))
        Assert.False(Utils.IsNullOrNothingOrEmptyString("a"))
    End Sub

End Class
