''' <summary>
''' Checks the shared settings: the identity string, the ordering of the version constants, that
''' each TPS default lies inside its bounds, and that tables stay Nothing until assigned.
''' </summary>
Public Class AppsettingTests
    <Fact>
    Sub DataFileIdentityAndVersionOrder()
        Assert.Equal("FICON 1.0 GROM_JC61 HT01", $"{DATAFILENAME} {DATAFILEVER} {DATAMODEL} {CONNECTSTRING}")
        Assert.True(HAS_TEMP_VERSION < IGNORE_VERSION AndAlso IGNORE_VERSION < HAS_REPLACER_VERSION)
    End Sub

    <Fact>
    Sub TpsDefaultsLieWithinTheirRanges()
        Assert.InRange(INIT_TPS_LOW, TPS_LOW_UNDER, TPS_LOW_UPPER)
        Assert.InRange(INIT_TPS_HIGH, TPS_HI_UNDER, TPS_HI_UPPER)
        Assert.Equal(CSng(TPS_HI_UPPER), Vmax)
    End Sub

    <Fact>
    Sub TablesAreNothingUntilAssigned()
        ' Indexing throws because the table has not been assigned.
        Assert.Throws(Of NullReferenceException)(Function() DATATYPE_CONST(0))
        VALUE_MIN = New Object() {TPS_LOW_UNDER, TPS_HI_UNDER}
        VALUE_MAX = New Object() {TPS_LOW_UPPER, TPS_HI_UPPER}
        ' Concat puts the minimums first, so the low range is 0 to 1023 and the high range 2048 to
        ' 4092.
        Assert.Equal(New Object() {0, 2048, 1023, 4092}, VALUE_MIN.Concat(VALUE_MAX))
    End Sub
End Class
