Public Class Konstanten
    ''' <summary>
    ''' Const values are copied into every assembly that references them at compile time, so
    ''' changing them means rebuilding those callers as well.
    ''' </summary>
    Public Const cLicTBHImage As String = "<IMAGE_LICENSE_KEY>"
    Public Const cLicTBHVector As String = "<VECTOR_LICENSE_KEY>"
End Class

Public Class Enums
    ''' <summary>
    ''' No member has the value 0, so an unassigned variable of this type, which defaults to 0,
    ''' matches no name; [Enum].IsDefined tells whether a stored number is one of these.
    ''' </summary>
    Enum eBasisDataTypes
        System_String = 1
        System_Integer = 2
        System_GUID = 3
        System_Date = 4
        System_Datatime = 5
        System_Boolean = 6
        System_Byte = 7
        System_Double = 8
        System_Object = 9
    End Enum
    ''' <summary>
    ''' Enthält die Bundesländer Deutschlands (Stand 2013)
    ''' </summary>
    Enum eBundeslaender
        ''' <summary>
        ''' The Description attribute carries the display name with umlauts and hyphens, which
        ''' member names cannot contain; it is read through reflection, for example with
        ''' TypeDescriptor or GetCustomAttribute. Berlin (20017) comes after Deutschland (20016), so
        ''' sorting by value does not give alphabetical order.
        ''' </summary>
        <ComponentModel.Description("Anderes Gebiet")> Other_Region = 20000
        <ComponentModel.Description("Baden-Württemberg")> Baden_Wuerttemberg = 20001
        <ComponentModel.Description("Bayern")> Bayern = 20002
        <ComponentModel.Description("Brandenburg")> Brandenburg = 20003
        <ComponentModel.Description("Bremen")> Bremen = 20004
        <ComponentModel.Description("Hamburg")> Hamburg = 20005
        <ComponentModel.Description("Hessen")> Hessen = 20006
        <ComponentModel.Description("Mecklenburg-Vorpommern")> Mecklenburg_Vorpommern = 20007
        <ComponentModel.Description("Niedersachsen")> Niedersachsen = 20008
        <ComponentModel.Description("Nordrhein-Westfalen")> Nordrhein_Westfalen = 20009
        <ComponentModel.Description("Rheinland-Pfalz")> Rheinland_Pfalz = 20010
        <ComponentModel.Description("Saarland")> Saarland = 20011
        <ComponentModel.Description("Sachsen")> Sachsen = 20012
        <ComponentModel.Description("Sachsen-Anhalt")> Sachsen_Anhalt = 20013
        <ComponentModel.Description("Schleswig-Holstein")> Schleswig_Holstein = 20014
        <ComponentModel.Description("Thüringen")> Thüringen = 20015
        <ComponentModel.Description("Deutschland")> Deutschland = 20016
        <ComponentModel.Description("Berlin")> Berlin = 20017
        <ComponentModel.Description("Ausschließliche Wirtschaftszone")> AWZone = 20018
    End Enum
    Enum eBundeslandMaps
        ''' <summary>
        ''' The numbering has a gap where 8 and 9 are unused, so a loop from 1 to 19 yields
        ''' undefined values; [Enum].GetValues returns only the declared members.
        ''' </summary>
        Bundeslandkarte_Hell_Staedtenamen = 1
        Bundeslandkarte_Hell_Ohne_Staedtenamen = 2
        Bundeslandkarte_Dunkel_Staedtenamen = 3
        Bundeslandkarte_Dunkel_Ohne_Staedtenamen = 4
        Bundeslandkarte_Hoehenstufen_Farbe = 5
        Bundeslandkarte_Hoehenstufen_Grau = 6
        Bundeslandkarte_Rasterkarte = 7
        Deutschlandkarte_Hell_Straßen = 10
        Deutschlandkarte_Hell_Administrativ = 11
        Deutschlandkarte_Dunkel_Straßen = 12
        Deutschlandkarte_Dunkel_Administrativ = 13
        Deutschlandkarte_Hoehenstufen_Farbe = 14
        Deutschlandkarte_Hoehenstufen_Grau = 15
        Deutschlandkarte_Rasterkarte = 16
        Deutschlandkarte_Stilisiert = 17
        Bundeslandkarte_Rasterkarte_LAEA = 18
        Deutschlandkarte_Rasterkarte_LAEA = 19
    End Enum
    Enum eDBMS
        ''' <summary>
        ''' eUnbekannt is 0, so a newly declared variable of this type starts as unknown.
        ''' </summary>
        eUnbekannt = 0
        eAccess = 1
        eSQLServer = 2
        eOracle = 3
        ePostGreSQL = 4
        eMySQL = 5
        eDBase = 6
        eSQLServerCompact = 7
        eSQLite = 8
        eDBF = 9
    End Enum
    Enum eLaender
        Deutschland = 1
    End Enum
    Enum eLogType
        ''' <summary>
        ''' Information is 0 and is therefore the default for an unassigned log type.
        ''' </summary>
        Information = 0
        Alert = 1
        ErrorMsg = 2
        UpdateInfo = 3
        LoginUser = 4
        LoginError = 5
    End Enum
    Enum eProviderType
        OleDb = 1
        SQLClient = 2
        SQLServerCE = 3
        SQLite = 4
        MySQL = 5
        OracleClient = 6
        NPGSQL = 7
    End Enum
    Enum eProxyType
        ''' <summary>
        ''' Declaration order differs from numeric order, because eUserProxy is 4 and
        ''' eSystemProxyAnonym is 5, so comparisons or stored values must go by the explicit
        ''' numbers.
        ''' </summary>
        eNoProxy = 1
        eSystemProxy = 2
        eSystemProxyWithUserName = 3
        eSystemProxyAnonym = 5
        eUserProxy = 4
        eUserProxyAnonym = 6
    End Enum
    Enum eUDLType
        eAccess = 1
        eODBC = 2
        eSQLServer = 3
    End Enum
    Enum eWindowsUserType
        ''' <summary>
        ''' UsersAndGroups (3) equals Users Or Groups (1 Or 2), but the enum has no Flags attribute,
        ''' so no other combination has a name.
        ''' </summary>
        Users = 1
        Groups = 2
        UsersAndGroups = 3
    End Enum
End Class
