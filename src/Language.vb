' Supplies the program's user-facing strings in Czech, English and German, together with the
' company name and version that appear in the about text. Each string sits in a three-element
' array ordered Czech, English, German. A read-only property returns the element at the shared
' _LanguageIndex, so every getter depends on that one field holding 0, 1 or 2. SetLocalLanguage
' derives the index from the current culture, and the LanguageIndex setter can overwrite it;
' whichever of the two runs last decides the language. I_Info also branches on CompanyName to pick
' one of three info arrays, while every other property only indexes its own array.
Imports System.Globalization

''' <summary>
''' As a Module, its members are shared and can be used anywhere in the project without the module
''' name in front.
''' </summary>
Module Language

#Region "JAZYKY"
    '--------------- Jazyky: ---------------------
    Private Const NumberOfLanguages As Integer = 2 'počet jazyků
    ''' <summary>
    ''' These index into every string array: position 0 holds Czech and position 1 holds English.
    ''' German sits at position 2, which has no named constant here and appears as the literal 2 in
    ''' SetLocalLanguage.
    ''' </summary>
    Private Const CZ As Integer = 0
    Private Const EN As Integer = 1

    ''' <summary>
    ''' Starts at Czech, so every property returns Czech text until SetLocalLanguage or the
    ''' LanguageIndex setter changes it.
    ''' </summary>
    Private _LanguageIndex As Integer = CZ

    '--------------- Nastavení jazyka: -----------
    Property LanguageIndex() As Integer
        Get
            ' Nothing is cached: each text property reads this field on every call, so the next
            ' read after a change already returns the new language.
            Return _LanguageIndex
        End Get
        Set(ByVal value As Integer)
            ' The value is stored without any check. Only 0, 1 and 2 have an element in the
            ' arrays, so any other value makes every text getter throw an IndexOutOfRangeException
            ' on its next read.
            _LanguageIndex = value
        End Set
    End Property

    ''' <summary>
    ''' The default "None" equals none of the Case literals in I_Info, so I_Info returns the generic
    ''' connect prompt until a caller sets a recognised name.
    ''' </summary>
    Private _CompanyName As String = "None"
    ''' <summary>
    ''' Only I_Info reads this in the module. A value that equals none of its Case literals, for
    ''' example because of other spelling or surrounding spaces, falls through to the generic text.
    ''' </summary>
    Property CompanyName() As String
        Get
            Return _CompanyName
        End Get
        Set(ByVal value As String)
            _CompanyName = value
        End Set
    End Property

    ''' <summary>
    ''' The two company info arrays concatenate this value during module initialization. Because
    ''' they are declared after it, it is already set when their text is built, and that text is
    ''' built only once.
    ''' </summary>
    Private _Version As String = "v1.00"
    ReadOnly Property Version As String
        Get
            Return _Version
        End Get
    End Property

    ' ==================================================================================
    ' ==================================================================================

#Region "HLAVNI_ZAREZ"

    '--------------------- Hlavní zápis -------------------------
    Private _Indication = {"Příznak", "Indication", "Merkamal"}
    ''' <summary>
    ''' The field above has no As clause, so it is typed Object and its indexing is resolved at run
    ''' time; the result is converted to String on return. Every text field in the module follows
    ''' the same pattern.
    ''' </summary>
    ReadOnly Property H_Indication As String
        Get
            Return _Indication(_LanguageIndex)
        End Get
    End Property
    ''' <summary>
    ''' The Czech and German entries are identical but are still stored twice, because each language
    ''' index needs its own element.
    ''' </summary>
    Private _Date = {"Datum", "Date", "Datum"}
    ReadOnly Property H_Date As String
        Get
            Return _Date(_LanguageIndex)
        End Get
    End Property
    ''' <summary>
    ''' This label carries the unit in its text. The S_ group's _Temperature field holds the bare
    ''' word, and H_Temperature reads this field rather than that one.
    ''' </summary>
    Private _TemperatureUnit = {"Teplota [°C]", "Temperature [°C]", "Temperatur [°C]"}
    ReadOnly Property H_Temperature As String
        Get
            Return _TemperatureUnit(_LanguageIndex)
        End Get
    End Property
    ''' <summary>
    ''' Unlike the temperature label, this one has no unit in it; a separate unit label comes from
    ''' H_Unit.
    ''' </summary>
    Private _Pressure = {"Tlak", "Pressure", "Druck"}
    ReadOnly Property H_Pressure As String
        Get
            Return _Pressure(_LanguageIndex)
        End Get
    End Property
    Private _Unit = {"Jednotka", "Unit", "Einheit"}
    ReadOnly Property H_Unit As String
        Get
            Return _Unit(_LanguageIndex)
        End Get
    End Property
    ''' <summary>
    ''' MIN, MAX and Delta P read the same in all three languages. Each array still needs three
    ''' elements so that index 2 does not throw.
    ''' </summary>
    Private _Min = {"MIN", "MIN", "MIN"}
    ReadOnly Property H_Min As String
        Get
            Return _Min(_LanguageIndex)
        End Get
    End Property
    Private _Max = {"MAX", "MAX", "MAX"}
    ReadOnly Property H_Max As String
        Get
            Return _Max(_LanguageIndex)
        End Get
    End Property
    Private _Leakage = {"Delta P", "Delta P", "Delta P"}
    ReadOnly Property H_Leakage As String
        Get
            Return _Leakage(_LanguageIndex)
        End Get
    End Property
    ''' <summary>
    ''' These two single words reappear together, joined by a slash, in the S_SpeedFlow entry
    ''' further down.
    ''' </summary>
    Private _Speed = {"Rychlost", "Speed", "Geschwindigkeit"}
    ReadOnly Property H_Speed As String
        Get
            Return _Speed(_LanguageIndex)
        End Get
    End Property
    Private _Flow = {"Průtok", "Flow", "Durchfluss"}
    ReadOnly Property H_Flow As String
        Get
            Return _Flow(_LanguageIndex)
        End Get
    End Property
#End Region

#Region "ERROR"

    ' ===================================================================================================================
    '------------------------- CHYBOVA HLASENI: ------------------------------
    Private _NoRecordSelected = {"Není vybrán žádný záznam.", "There is no record selected.", "Es wurde keine Aufzeichnung ausgewählt"}
    ''' <summary>
    ''' The E_ group holds complete messages, except for the fragments around E_CheckCable that are
    ''' meant to be joined together.
    ''' </summary>
    ReadOnly Property E_NoRecordSelected As String
        Get
            Return _NoRecordSelected(_LanguageIndex)
        End Get
    End Property
    Private _ChooseRecordsToLoad = {"Vyberte záznamy, které chcete načíst", "Choose the records you wish to load", "Wählen Sie die Aufzeichnungen, die geladen werden sollen."}
    ReadOnly Property E_ChooseRecordsToLoad As String
        Get
            Return _ChooseRecordsToLoad(_LanguageIndex)
        End Get
    End Property
    Private _ChooseRecordsToSave = {"Vyberte záznamy, které chcete uložit", "Choose the records you wish to save", "Wählen Sie die Aufzeichnungen, die gespeichert werden sollen."}
    ReadOnly Property E_ChooseRecordsToSave As String
        Get
            Return _ChooseRecordsToSave(_LanguageIndex)
        End Get
    End Property
    Private _ChooseRecordToSaveAs = {"Vyberte záznam, který chcete uložit", "Choose record you wish to save", "Wählen Sie die Aufzeichnung, die gespeichert werden soll."}
    ReadOnly Property E_ChooseRecordToSaveAs As String
        Get
            Return _ChooseRecordToSaveAs(_LanguageIndex)
        End Get
    End Property
    Private _ManyRecordsSelected = {"Je vybráno příliš mnoho záznamů.", "There is too many records selected", "Es wurden zu viele Aufzeichnungen ausgewählt"}
    ReadOnly Property E_ManyRecordsSelected As String
        Get
            Return _ManyRecordsSelected(_LanguageIndex)
        End Get
    End Property
    ''' <summary>
    ''' The quoted menu caption inside each entry matches the M_SaveAs text for the same language.
    ''' Keep the two in step so the message names the menu item as it is displayed.
    ''' </summary>
    Private _ChooseOnlyOne = {"Pro volbu 'Uložit jako...' musí být zvolen pouze jeden záznam.", "There must be only one record selected for option 'Save as...'.", "Es kann nur eine Aufzeichnung für die Option ‚Speichern unter...‘ gewählt werden."}
    ReadOnly Property E_ChooseOnlyOne As String
        Get
            Return _ChooseOnlyOne(_LanguageIndex)
        End Get
    End Property
    ''' <summary>
    ''' This message and E_FaultyFatRead differ only in naming data memory versus records memory.
    ''' </summary>
    Private _FaultyDataRead = {"Chyba během čtení z paměti dat.", "Error while reading data memory.", "Fehler, während der Speicher gelesen wird."}
    ReadOnly Property E_FaultyDataRead As String
        Get
            Return _FaultyDataRead(_LanguageIndex)
        End Get
    End Property
    Private _FaultyFatRead = {"Chyba během čtení z paměti záznamů.", "Error while reading records memory.", "Fehler, während Aufzeichnungen aus dem Speicher gelesen werden."}
    ReadOnly Property E_FaultyFatRead As String
        Get
            Return _FaultyFatRead(_LanguageIndex)
        End Get
    End Property
    ''' <summary>
    ''' Each entry lacks a closing period because it is a sentence start. E_TryAgain or E_Reload
    ''' completes it, and both begin with a space and a lowercase conjunction.
    ''' </summary>
    Private _CheckCable = {"Zkontrolujte zda je správně připojen kabel", "Check if the cable is conneced properly", "Prüfen Sie ob das Verbindungskabel richtig verbunden ist"}
    ReadOnly Property E_CheckCable As String
        Get
            Return _CheckCable(_LanguageIndex)
        End Get
    End Property
    ''' <summary>
    ''' The leading space separates this fragment from the text it is appended to. Shown on its own,
    ''' it would start with a blank and a lowercase word.
    ''' </summary>
    Private _TryAgain = {" a zkuste to prosím znovu.", " and try again please.", " und versuchen Sie es bitte erneut."}
    ReadOnly Property E_TryAgain As String
        Get
            Return _TryAgain(_LanguageIndex)
        End Get
    End Property
    ''' <summary>
    ''' Also a continuation fragment with a leading space. The F5 key is only named in the text
    ''' here; nothing in this module handles that key.
    ''' </summary>
    Private _Reload = {" a znovu načtěte seznam záznamů stiskem klávesy F5.", " and reload records list by pressing F5 key.", " und laden Sie die Aufzeichnungsliste mit F5 neu."}
    ReadOnly Property E_Reload As String
        Get
            Return _Reload(_LanguageIndex)
        End Get
    End Property
    Private _NoDevice = {"Zařízení bylo odpojeno.", "Device has been disconnected.", "Verbindung zum Messgerät wurde getrennt."}
    ReadOnly Property E_NoDevice As String
        Get
            Return _NoDevice(_LanguageIndex)
        End Get
    End Property
    Private _NoPath = {"Není zvolena žádná složka.", "There is no folder selected.", "Es wurde kein Ordner ausgewählt."}
    ReadOnly Property E_NoPath As String
        Get
            Return _NoPath(_LanguageIndex)
        End Get
    End Property
    Private _SelectPath = {"Zvolte složku pro ukládání souboru", "Select folder for saving files", "Wählen Sie einen Ordner um Dateien zu speichern"}
    ReadOnly Property E_SelectPath As String
        Get
            Return _SelectPath(_LanguageIndex)
        End Get
    End Property
    ''' <summary>
    ''' The two vbNewLine calls (each a carriage return plus line feed) leave an empty line between
    ''' the failure statement and the request to retry.
    ''' </summary>
    Private _Unexpected = {"Vykonání operace se nezdařilo." & vbNewLine & vbNewLine & "Zkuste to prosím znovu.", "Operation was Not completed successfully." & vbNewLine & vbNewLine & "Try again please", "Der Vorgang wurde nicht erfolgreich beendet." & vbNewLine & vbNewLine & "Bitte versuchen Sie es erneut."}
    ReadOnly Property E_Unexpected As String
        Get
            Return _Unexpected(_LanguageIndex)
        End Get
    End Property

#End Region

#Region "OTAZKA"

    ' ===================================================================================================================
    '------------------------- DOTAZY: ------------------------------
    Private _DifferentDevice = {"Byl připojen jiný měřák. Přejete si jej inicializovat?" & vbNewLine & vbNewLine & "Inicializací se smažou všechna neuložená data v paměti programu!", "Different meter was connected. Do you want initialize it?" & vbNewLine & vbNewLine & "Initializing will erase all unsaved data in program memory!", "Ein anderes Druckmessgerät wurde verbunden. Möchten Sie dieses Gerät initialisieren?" & vbNewLine & vbNewLine & "Eine neue Initialisierung löscht sämtliche ungespeicherte Daten im Programm"}
    ''' <summary>
    ''' Uses the same two-paragraph layout: the question comes first, then a blank line, then the
    ''' warning about unsaved data.
    ''' </summary>
    ReadOnly Property N_DifferentDevice As String
        Get
            Return _DifferentDevice(_LanguageIndex)
        End Get
    End Property
    Private _EraseData = {"Opravdu chcete VYMAZAT všechna data?", "Do you really want to ERASE all data?", "Möchten Sie sämtliche Daten LÖSCHEN?"}
    ReadOnly Property N_EraseData As String
        Get
            Return _EraseData(_LanguageIndex)
        End Get
    End Property

    ''' <summary>
    ''' Button captions. Only the first two differ by language, and OK is identical in all three.
    ''' </summary>
    Private _Yes = {"Ano", "Yes", "Ja"}
    ReadOnly Property N_Yes As String
        Get
            Return _Yes(_LanguageIndex)
        End Get
    End Property
    Private _No = {"Ne", "No", "Nein"}
    ReadOnly Property N_No As String
        Get
            Return _No(_LanguageIndex)
        End Get
    End Property
    Private _OK = {"OK", "OK", "OK"}
    ReadOnly Property N_OK As String
        Get
            Return _OK(_LanguageIndex)
        End Get
    End Property

#End Region

#Region "STAV"

    ' ===================================================================================================================
    '------------------------- SPUSTENE CINNOSTI: ------------------------------
    Private _Connecting = {"Navazání spojení...", "Establishing connection...", "Verbindung wird hergestellt..."}
    ''' <summary>
    ''' The S_ progress texts end with an ellipsis; the function names below have none.
    ''' </summary>
    ReadOnly Property S_Connecting As String
        Get
            Return _Connecting(_LanguageIndex)
        End Get
    End Property
    Private _Displaying = {"Načítání dat...", "Loading data...", "Lade Daten..."}
    ReadOnly Property S_Displaying As String
        Get
            Return _Displaying(_LanguageIndex)
        End Get
    End Property
    Private _Downloading = {"Stahování dat...", "Downloading data...", "Datendownlaod..."}
    ReadOnly Property S_Downloading As String
        Get
            Return _Downloading(_LanguageIndex)
        End Get
    End Property
    ''' <summary>
    ''' This is the bare word without a unit, unlike the H_Temperature label.
    ''' </summary>
    Private _Temperature = {"Teplota", "Temperature", "Temperatur"}
    ReadOnly Property S_Temperature As String
        Get
            Return _Temperature(_LanguageIndex)
        End Get
    End Property
    Private _MinMax = {"MIN/MAX", "MIN/MAX", "MIN/MAX"}
    ReadOnly Property S_MinMax As String
        Get
            Return _MinMax(_LanguageIndex)
        End Get
    End Property
    Private _LeakageTest = {"Test netěsnosti", "Leakage test", "Lecktest"}
    ReadOnly Property S_LeakageTest As String
        Get
            Return _LeakageTest(_LanguageIndex)
        End Get
    End Property
    Private _SpeedFlow = {"Rychlost/Průtok", "Speed/Flow", "Geschwindigkeit/Durchfluss"}
    ReadOnly Property S_SpeedFlow As String
        Get
            Return _SpeedFlow(_LanguageIndex)
        End Get
    End Property
    Private _None = {"Žádná", "None", "Keine"}
    ReadOnly Property S_None As String
        Get
            Return _None(_LanguageIndex)
        End Get
    End Property

    ''' <summary>
    ''' A label meant to have its value appended directly. The Czech entry is padded with extra
    ''' trailing spaces, so the offset of the appended value differs between languages.
    ''' </summary>
    Private _MemoryUsage = {"Využití paměti:   ", "Memory usage: ", "Genutzer Speicher: "}
    ReadOnly Property S_MemoryUsage As String
        Get
            Return _MemoryUsage(_LanguageIndex)
        End Get
    End Property
    ''' <summary>
    ''' Ends with a colon and a space, so a count appended straight after it stays separated.
    ''' </summary>
    Private _NumberOfRecords = {"Počet záznamů: ", "Number of records: ", "Anzahl der Aufzeichnungen: "}
    ReadOnly Property S_NumberOfRecords As String
        Get
            Return _NumberOfRecords(_LanguageIndex)
        End Get
    End Property
    Private _Scanning = {"Hledání...", "Scanning...", "Suche..."}
    ReadOnly Property S_Scanning As String
        Get
            Return _Scanning(_LanguageIndex)
        End Get
    End Property
    ''' <summary>
    ''' Same trailing colon and space as the other value labels.
    ''' </summary>
    Private _SelectedFunction = {"Zvolená funkce: ", "Selected function: ", "Ausgewählte Funktion: "}
    ReadOnly Property S_SelectedFunction As String
        Get
            Return _SelectedFunction(_LanguageIndex)
        End Get
    End Property
#End Region

#Region "MENUSTRIP"

    ' ===================================================================================================================
    '------------------------- MENUSTRIP: ------------------------------
    Private _Device = {"Zařízení", "Device", "Gerät"}
    ''' <summary>
    ''' The M_ group supplies menu captions. Entries ending in "..." follow the common convention
    ''' for items that open a further dialog.
    ''' </summary>
    ReadOnly Property M_Device As String
        Get
            Return _Device(_LanguageIndex)
        End Get
    End Property
    Private _Refresh = {"Aktualizovat záznamy", "Refresh records", "Aktualisiere Aufzeichnungen"}
    ReadOnly Property M_Refresh As String
        Get
            Return _Refresh(_LanguageIndex)
        End Get
    End Property
    Private _EraseMemory = {"Vymazat paměť", "Erase memory", "Lösche Speicher"}
    ReadOnly Property M_EraseMemory As String
        Get
            Return _EraseMemory(_LanguageIndex)
        End Get
    End Property
    Private _Exit = {"Konec", "Exit", "Beenden"}
    ReadOnly Property M_Exit As String
        Get
            Return _Exit(_LanguageIndex)
        End Get
    End Property


    Private _Settings = {"Nastavení", "Settings", "Einstellungen"}
    ReadOnly Property M_Settings As String
        Get
            Return _Settings(_LanguageIndex)
        End Get
    End Property
    Private _DataView = {"Zobrazení dat", "Data format", "Datenformat"}
    ReadOnly Property M_DataView As String
        Get
            Return _DataView(_LanguageIndex)
        End Get
    End Property
    Private _Simple = {"Jednoduché", "Simple", "Einfach"}
    ReadOnly Property M_Simple As String
        Get
            Return _Simple(_LanguageIndex)
        End Get
    End Property
    Private _Detailed = {"Detailní", "Detailed", "Detailiert"}
    ReadOnly Property M_Detailed As String
        Get
            Return _Detailed(_LanguageIndex)
        End Get
    End Property
    Private _AboutApplication = {"O aplikaci", "About", "Über"}
    ReadOnly Property M_AboutApplication As String
        Get
            Return _AboutApplication(_LanguageIndex)
        End Get
    End Property
    Private _Record = {"Záznam", "Record", "Aufzeichnung"}
    ReadOnly Property M_Record As String
        Get
            Return _Record(_LanguageIndex)
        End Get
    End Property

    Private _Load = {"Načíst", "Load", "Laden"}
    ReadOnly Property M_Load As String
        Get
            Return _Load(_LanguageIndex)
        End Get
    End Property
    Private _Save = {"Uložit", "Save", "Speichern"}
    ReadOnly Property M_Save As String
        Get
            Return _Save(_LanguageIndex)
        End Get
    End Property
    Private _SaveAs = {"Uložit jako...", "Save as...", "Speichern unter..."}
    ReadOnly Property M_SaveAs As String
        Get
            Return _SaveAs(_LanguageIndex)
        End Get
    End Property
    Private _Language = {"Jazyk", "Language", "Sprache"}
    ReadOnly Property M_Language As String
        Get
            Return _Language(_LanguageIndex)
        End Get
    End Property

    ''' <summary>
    ''' Language names are themselves translated into the active language. For example, at index 1
    ''' this returns "Czech", and at index 2 it returns "Tschechisch".
    ''' </summary>
    Private _Czech = {"Čeština", "Czech", "Tschechisch"}
    ReadOnly Property M_Czech As String
        Get
            Return _Czech(_LanguageIndex)
        End Get
    End Property
    Private _English = {"Angličtina", "English", "Englisch"}
    ReadOnly Property M_English As String
        Get
            Return _English(_LanguageIndex)
        End Get
    End Property
    Private _German = {"Němčina", "German", "Deutsch"}
    ReadOnly Property M_German As String
        Get
            Return _German(_LanguageIndex)
        End Get
    End Property
#End Region

#Region "INFO"

    ' ===================================================================================================================
    '------------------------- INFO O PROGRAMU: ------------------------------
    Private _Info = {vbNewLine & "Připojte měřák k počítači.", vbNewLine & "Connect metter to PC.", vbNewLine & "Bitte verbinden Sie das Gerät mit Computer."}
    ''' <summary>
    ''' Unlike the other properties, this one chooses between three arrays based on CompanyName and
    ''' then indexes the chosen array. For example, with CompanyName left at "None" and index 1, it
    ''' returns _Info(1): a line break followed by the English connect prompt.
    ''' </summary>
    ReadOnly Property I_Info As String
        Get
            ' It reads LanguageIndex through the property rather than the field, which gives the
            ' same value.
            Select Case _CompanyName
                Case "MITEZA"
                    Return _InfoMITEZA(LanguageIndex)
                ' This case accepts two capitalizations of the same name. Any other capitalization
                ' reaches Case Else.
                Case "Evnoren", "EVNOREN"
                    Return _InfoEvnoren(LanguageIndex)
                Case Else
                    ' The generic text starts with a line break, like both company texts, so all
                    ' three variants begin on the line below the previous content.
                    Return _Info(LanguageIndex)
            End Select
        End Get
    End Property
    ''' <summary>
    ''' Each of the three entries is concatenated once at module initialization. The version is
    ''' taken from _Version, and the "+" operators between string line breaks join text just like
    ''' "&amp;". Tab characters line up the labels with their values.
    ''' </summary>
    Private _InfoEvnoren = {vbNewLine & "Jméno produktu: " & vbTab & "Datalogger Downloader" & vbNewLine & "Verze: " & vbTab & vbTab & _Version & vbNewLine & "Jméno společnosti: " & vbTab & "EVNOREN s.r.o." & vbNewLine & "Copyright:  " & vbTab & vbTab & "©2014 EVNOREN s.r.o." & vbNewLine & vbNewLine & "Popis:" & vbNewLine & vbNewLine & "Utilita pro zpracování dat uložených v paměti dataloggeru DMS." & vbNewLine + vbNewLine + "------------------------------------------------------------------" & vbNewLine & vbNewLine & "Kontakt:" & vbNewLine & vbNewLine & "EVNOREN s.r.o." & vbNewLine & "Průmyslová 1" & vbNewLine & "100 00 Městečko" & vbNewLine & "Česká republika" & vbNewLine & vbNewLine & "IČO: 12345678" & vbNewLine & "DIČ: CZ12345678" & vbNewLine & vbNewLine & "www.vendor-one.example" & vbNewLine, _
                  vbNewLine & "Product name: " & vbTab & vbTab & "Datalogger Downloader" & vbNewLine & "Version: " & vbTab & vbTab & _Version & vbNewLine & "Company name: " & vbTab & vbTab & "EVNOREN s.r.o." & vbNewLine & "Copyright:  " & vbTab & vbTab & "©2014 EVNOREN s.r.o." & vbNewLine & vbNewLine & "Description:" & vbNewLine & vbNewLine & "Utility for processing data saved in DMS datalogger memory." & vbNewLine + vbNewLine + "------------------------------------------------------------------" & vbNewLine & vbNewLine & "Contact:" & vbNewLine & vbNewLine & "EVNOREN s.r.o." & vbNewLine & "Průmyslová 1" & vbNewLine & "100 00 Městečko" & vbNewLine & "Czech Republic" & vbNewLine & vbNewLine & "IČO: 12345678" & vbNewLine & "DIČ: CZ12345678" & vbNewLine & vbNewLine & "www.vendor-one.example" & vbNewLine, _
                  vbNewLine & "Produktname: " & vbTab & vbTab & "Datalogger Downloader" & vbNewLine & "Version: " & vbTab & vbTab & _Version & vbNewLine & "Firmenname: " & vbTab & vbTab & "EVNOREN s.r.o." & vbNewLine & "Urheberrechte:  " & vbTab & vbTab & "©2014 EVNOREN s.r.o." & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & vbNewLine & "Ein Dienstprogramm zur Verarbeitung von Daten, die im DMS-Datenlogger gespeichert sind." & vbNewLine + vbNewLine + "------------------------------------------------------------------" & vbNewLine & vbNewLine & "Kontakt:" & vbNewLine & vbNewLine & "EVNOREN s.r.o." & vbNewLine & "Průmyslová 1" & vbNewLine & "100 00 Městečko" & vbNewLine & "Tschechische Republik" & vbNewLine & vbNewLine & "IČO: 12345678" & vbNewLine & "DIČ: CZ12345678" & vbNewLine & vbNewLine & "www.vendor-one.example" & vbNewLine}
    ''' <summary>
    ''' Built the same way as the array above, with the same label-and-tab layout. It differs only
    ''' in the company, description and contact lines.
    ''' </summary>
    Private _InfoMITEZA = {vbNewLine & "Jméno produktu: " & vbTab & "Datalogger Downloader" & vbNewLine & "Verze: " & vbTab & vbTab & _Version & vbNewLine & "Jméno společnosti: " & vbTab & "MITEZA Deutschland GmbH" & vbNewLine & "Copyright:  " & vbTab & vbTab & "©2018 MITEZA Deutschland GmbH" & vbNewLine & vbNewLine & "Popis:" & vbNewLine & vbNewLine & "Utilita pro zpracování dat uložených v paměti dataloggeru MITEZA-PDA." & vbNewLine + vbNewLine + "------------------------------------------------------------------" & vbNewLine & vbNewLine & "Kontakt:" & vbNewLine & vbNewLine & "MITEZA Deutschland GmbH" & vbNewLine & "Musterstraße 1" & vbNewLine & "12345 Musterstadt" & vbNewLine & "Německo" & vbNewLine & vbNewLine & "Tel.: +49 (0)1234 / 567 890" & vbNewLine & "Email: info@vendor-two.example" & vbNewLine & vbNewLine & "www.vendor-two.example" & vbNewLine, _
                  vbNewLine & "Product name: " & vbTab & vbTab & "Datalogger Downloader" & vbNewLine & "Version: " & vbTab & vbTab & _Version & vbNewLine & "Company name: " & vbTab & vbTab & "MITEZA Deutschland GmbH" & vbNewLine & "Copyright:  " & vbTab & vbTab & "©2018 MITEZA Deutschland GmbH" & vbNewLine & vbNewLine & "Description:" & vbNewLine & vbNewLine & "Utility for processing data saved in MITEZA-PDA datalogger memory." & vbNewLine + vbNewLine + "------------------------------------------------------------------" & vbNewLine & vbNewLine & "Contact:" & vbNewLine & vbNewLine & "MITEZA Deutschland GmbH" & vbNewLine & "Musterstraße 1" & vbNewLine & "12345 Musterstadt" & vbNewLine & "Germany" & vbNewLine & vbNewLine & "Tel.: +49 (0)1234 / 567 890" & vbNewLine & "Email: info@vendor-two.example" & vbNewLine & vbNewLine & "www.vendor-two.example" & vbNewLine, _
                  vbNewLine & "Produktname: " & vbTab & vbTab & "Datalogger Downloader" & vbNewLine & "Version: " & vbTab & vbTab & _Version & vbNewLine & "Firmenname: " & vbTab & vbTab & "MITEZA Deutschland GmbH" & vbNewLine & "Urheberrechte:  " & vbTab & vbTab & "©2018 MITEZA Deutschland GmbH" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & vbNewLine & "Ein Dienstprogramm zur Verarbeitung von Daten, die im MITEZA-PDA-Datenlogger gespeichert sind." & vbNewLine + vbNewLine + "------------------------------------------------------------------" & vbNewLine & vbNewLine & "Kontakt:" & vbNewLine & vbNewLine & "MITEZA Deutschland GmbH" & vbNewLine & "Musterstraße 1" & vbNewLine & "12345 Musterstadt" & vbNewLine & "Deutschland" & vbNewLine & vbNewLine & "Tel.: +49 (0)1234 / 567 890" & vbNewLine & "Email: info@vendor-two.example" & vbNewLine & vbNewLine & "www.vendor-two.example" & vbNewLine}


    ''' <summary>
    ''' The T_ texts are full descriptive sentences. Their names share stems with the S_ labels,
    ''' such as NumberOfRecords and MemoryUsage.
    ''' </summary>
    Private _TNumberOfRecords = {"Počet záznamů v paměti dataloggeru.", "Number of records in datalogger memory.", "Anzahl der Aufzeichnungen im Datenlogger"}
    ReadOnly Property T_NumberOfRecords As String
        Get
            Return _TNumberOfRecords(_LanguageIndex)
        End Get
    End Property
    Private _TMemoryUsage = {"Využití paměti dataloggeru.", "Datalogger memory usage.", "Genutzer Datenloggerspeicher"}
    ReadOnly Property T_MemoryUsage As String
        Get
            Return _TMemoryUsage(_LanguageIndex)
        End Get
    End Property
    Private _TFunction = {"Zvolená funkce v aktuálním záznamu.", "Selected Function In current record.", "Ausgewählte Funktion in aktueller Aufzeichnung"}
    ReadOnly Property T_Function As String
        Get
            Return _TFunction(_LanguageIndex)
        End Get
    End Property
    Private _TFolder = {"Uživatelem zvolená složka pro ukládání dat.", "User defined folder to save data.", "Benutzerdefinierter Ordner um Daten zu speichern"}
    ReadOnly Property T_Folder As String
        Get
            Return _TFolder(_LanguageIndex)
        End Get
    End Property
#End Region


    '--------------------------------------------------------------------------
    ' NASTAVENI LOKALNIHO JAZYKA
    Public Sub SetLocalLanguage()
        'ptám se na lokální kulturu v počítači a podle ní nastavuji vybraný jazyk programu, čeština, němčina, angličtina

        Select Case CultureInfo.CurrentCulture.Name
            ' The whole culture name must match. Slovak also maps to Czech, while a neutral name
            ' such as "cs", or Czech with another region, falls through to English.
            Case "cs-CZ", "sk-SK"
                _LanguageIndex = CZ
            ' These five German regional names select column 2, the German entries. Other German
            ' regions and the neutral "de" get English instead.
            Case "de-DE", "de-AT", "de-CH", "de-LU", "de-LI"
                _LanguageIndex = 2
            Case Else
                ' Every other culture gets English; for example, "en-US" or "fr-FR" gives index 1.
                ' Each call overwrites whatever LanguageIndex held before, so a choice made
                ' earlier through the setter is replaced.
                _LanguageIndex = EN
        End Select
    End Sub

#End Region

End Module
