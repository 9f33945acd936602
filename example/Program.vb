' Starts the text table as its program would: usage `dotnet run --project example -- [vendor] [index]`.
Module Program

    Sub Main(args As String())
        SetLocalLanguage()
        If args.Length > 1 Then LanguageIndex = CInt(args(1))
        If args.Length > 0 Then CompanyName = args(0)

        Console.WriteLine(Language.Version)
        Console.WriteLine(H_Temperature)
        Console.WriteLine(M_Refresh)
        Console.WriteLine(S_NumberOfRecords)
        Console.WriteLine(E_CheckCable & E_TryAgain)
        Console.WriteLine(I_Info)
    End Sub

End Module
