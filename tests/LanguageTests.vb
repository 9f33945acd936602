' Module Language keeps its state in shared fields, so no two tests may run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class LanguageTests

    <Fact>
    Public Sub FreshModuleStartsInCzechWithConnectPrompt()
        ' A second copy of the assembly has its own, untouched module fields.
        Dim context As New Runtime.Loader.AssemblyLoadContext("fresh", True)
        ' Loading the assembly file again into a collectible context gives a separate Language
        ' type whose shared fields still hold their initial values; it is read by reflection
        ' because it is not the compiled-in Language type.
        Dim fresh = context.LoadFromAssemblyPath(GetType(Language).Assembly.Location).GetType("DMS_Control.Language")
        Assert.Equal("Příznak", CStr(fresh.GetProperty("H_Indication").GetValue(Nothing)))
        ' With nothing set, texts come in Czech and I_Info gives only the connect prompt, with no
        ' company text.
        Assert.Equal(vbCrLf & "Připojte měřák k počítači.", CStr(fresh.GetProperty("I_Info").GetValue(Nothing)))
        context.Unload()
    End Sub

    <Fact>
    Public Sub TextsComeInCzechAtIndexZero()
        LanguageIndex = 0
        Assert.Equal("Teplota [°C]", H_Temperature)
        Assert.Equal("Zařízení bylo odpojeno.", E_NoDevice)
        Assert.Equal("Ano", N_Yes)
        Assert.Equal("Počet záznamů: ", S_NumberOfRecords)
        Assert.Equal("Uložit jako...", M_SaveAs)
        Assert.Equal("Využití paměti dataloggeru.", T_MemoryUsage)
        ' E_CheckCable begins a sentence that E_TryAgain or E_Reload completes, so each pair is
        ' checked joined.
        Assert.Equal("Zkontrolujte zda je správně připojen kabel a zkuste to prosím znovu.", E_CheckCable & E_TryAgain)
        Assert.Equal("Zkontrolujte zda je správně připojen kabel a znovu načtěte seznam záznamů stiskem klávesy F5.", E_CheckCable & E_Reload)
    End Sub

    <Fact>
    Public Sub EveryTextHasAllThreeLanguages()
        ' The Like pattern takes names with one of the letters H, E, N, S, M or T followed by an
        ' underscore, so I_Info and Version are not counted.
        Dim texts = GetType(Language).GetProperties().Where(Function(p) p.Name Like "[HENSMT]_*").ToList()
        Assert.Equal(63, texts.Count)
        For index = 0 To 2
            LanguageIndex = index
            For Each prop In texts
                Assert.False(String.IsNullOrEmpty(prop.GetValue(Nothing)), prop.Name & " at " & index)
            Next
        Next
    End Sub

    <Fact>
    Public Sub LanguageIndexSwitchesEveryText()
        LanguageIndex = 1
        Assert.Equal("Check if the cable is conneced properly and try again please.", E_CheckCable & E_TryAgain)
        Assert.Equal("Memory usage: ", S_MemoryUsage)
        LanguageIndex = 2
        Assert.Equal("Sprache", M_Language)
        Assert.Equal("Anzahl der Aufzeichnungen im Datenlogger", T_NumberOfRecords)
    End Sub

    <Fact>
    Public Sub IndexOutOfRangeIsStoredAndEveryTextThrows()
        ' The setter accepts 3 without checking it, and the error only appears when a text is
        ' read.
        LanguageIndex = 3
        Assert.Equal(3, LanguageIndex)
        ' Lambdas delay each property read until Assert.Throws runs it.
        Assert.Throws(Of IndexOutOfRangeException)(Function() H_Date)
        Assert.Throws(Of IndexOutOfRangeException)(Function() I_Info)
    End Sub

    <Theory>
    <InlineData("cs-CZ", 0)>
    <InlineData("de-CH", 2)>
    <InlineData("de", 1)>
    Public Sub SetLocalLanguageFollowsCultureAndOverwritesIndex(culture As String, expected As Integer)
        Dim before = CultureInfo.CurrentCulture
        Try
            CultureInfo.CurrentCulture = New CultureInfo(culture)
            ' The index is set to 7 first, so the assertion shows that SetLocalLanguage replaced
            ' it. Per the cases, "de-CH" gives 2 while neutral "de" gives 1.
            LanguageIndex = 7
            SetLocalLanguage()
            Assert.Equal(expected, LanguageIndex)
            Assert.Equal({"Jazyk", "Language", "Sprache"}(expected), M_Language)
        Finally
            ' The culture is restored so that later tests run under the original culture.
            CultureInfo.CurrentCulture = before
        End Try
    End Sub

    <Theory>
    <InlineData("MITEZA", 2, "Firmenname: " & vbTab & vbTab & "MITEZA Deutschland GmbH")>
    <InlineData("EVNOREN", 0, "Jméno společnosti: " & vbTab & "EVNOREN s.r.o.")>
    Public Sub CompanyNamePicksAboutTextWithVersion(vendor As String, index As Integer, company As String)
        LanguageIndex = index
        CompanyName = vendor
        ' Assert.Contains checks fragments only, because the number of tabs after the label
        ' differs by language.
        Assert.Contains(company, I_Info)
        Assert.Contains(vbTab & Language.Version & vbCrLf, I_Info)
    End Sub

    <Fact>
    Public Sub VendorInUnlistedCasingGivesConnectPrompt()
        LanguageIndex = 1
        ' Vendor matching is case-sensitive here: "Miteza" matches no listed vendor, so I_Info
        ' falls back to the connect prompt.
        CompanyName = "Miteza"
        Assert.Equal(vbCrLf & "Connect metter to PC.", I_Info)
    End Sub

End Class
