''' <summary>
''' Pins enum numbers, display names and constant-ness by reflection, so a renumbering or a lost
''' attribute fails a test instead of shifting stored or printed values.
''' </summary>
Public Class BaseClassesTests
    <Fact>
    Public Sub LicenceKeysAreCompileTimeConstants()
        ' IsLiteral is true only for Const fields, so turning either key into a Shared ReadOnly
        ' field fails here.
        Assert.True(GetType(Konstanten).GetField(NameOf(Konstanten.cLicTBHImage)).IsLiteral)
        Assert.True(GetType(Konstanten).GetField(NameOf(Konstanten.cLicTBHVector)).IsLiteral)
    End Sub

    <Fact>
    Public Sub BundeslaenderCarryNumbersAndDisplayNames()
        ' The null-conditional yields Nothing for a member without a Description attribute instead
        ' of throwing.
        Dim describe = Function(state As Enums.eBundeslaender) GetType(Enums.eBundeslaender).GetField(state.ToString()).GetCustomAttribute(Of DescriptionAttribute)()?.Description
        Assert.Equal("Baden-Württemberg", describe(Enums.eBundeslaender.Baden_Wuerttemberg))
        Assert.Equal("Mecklenburg-Vorpommern", describe(Enums.eBundeslaender.Mecklenburg_Vorpommern))
        Assert.Equal("Ausschließliche Wirtschaftszone", describe(Enums.eBundeslaender.AWZone))
        Dim states = [Enum].GetValues(GetType(Enums.eBundeslaender)).Cast(Of Enums.eBundeslaender)()
        ' GetValues returns members sorted by value, so this demands exactly 20000 through 20018
        ' with no gaps.
        Assert.Equal(Enumerable.Range(20000, 19), states.Select(Function(state) CInt(state)))
        Assert.All(states, Sub(state) Assert.False(String.IsNullOrEmpty(describe(state)), state.ToString()))
    End Sub

    <Fact>
    Public Sub StoredNumbersStayPinned()
        Dim unassigned As Enums.eDBMS
        ' An unassigned enum variable holds 0, so 0 must stay eUnbekannt.
        Assert.Equal(Enums.eDBMS.eUnbekannt, unassigned)
        Assert.Equal(0, CInt(Enums.eDBMS.eUnbekannt))
        Assert.Equal(8, CInt(Enums.eDBMS.eSQLite))
        Assert.Equal(4, CInt(Enums.eProviderType.SQLite))
        Assert.Equal(2, CInt(Enums.eDBMS.eSQLServer))
        Assert.Equal(3, CInt(Enums.eUDLType.eSQLServer))
        ' No eProxyType member may be 0, so a default value stays undefined.
        Assert.False([Enum].IsDefined(GetType(Enums.eProxyType), 0))
        ' Values 8 and 9 must stay unused in eBundeslandMaps.
        Assert.False([Enum].IsDefined(GetType(Enums.eBundeslandMaps), 8))
        Assert.False([Enum].IsDefined(GetType(Enums.eBundeslandMaps), 9))
        Assert.Equal(18, CInt(Enums.eBundeslandMaps.Bundeslandkarte_Rasterkarte_LAEA))
        Assert.Equal(19, CInt(Enums.eBundeslandMaps.Deutschlandkarte_Rasterkarte_LAEA))
    End Sub
End Class
