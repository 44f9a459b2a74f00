' Loads "key=value" language files from a Locale folder next to the executable and pushes the
' translated strings into controls and string members of several forms. GetLanguages lists the
' language files that exist, and creates the folder and an empty file for the current language
' when the folder is missing. SetLanguage or Change reads one file into a dictionary and hands it
' to Changed, which fetches every string through Lang. The language and languagePath fields are
' the state these share: Change records the language it loaded, and Lang appends placeholder lines
' for missing keys to that same file.
Imports System.IO
Imports System.IO.Directory
Imports System.IO.Path
Imports System.Collections.Generic

Public Class i18n

    ''' <summary>
    ''' Name of the active language file, without folder or ".lng". Change falls back to it when
    ''' given an empty name and overwrites it on every load, and Lang uses it to pick the file it
    ''' appends to.
    ''' </summary>
    Dim language As String = "German"
    ''' <summary>
    ''' Ends with a backslash, so a file path is built by plain concatenation, e.g. language
    ''' "German" gives the startup folder plus "\Locale\German.lng".
    ''' </summary>
    Dim languagePath As String = Application.StartupPath & "\Locale\"

    ''' <summary>
    ''' Returns the base names of all top-level ".lng" files, e.g. English.lng and German.lng give
    ''' {"English", "German"} in the order GetFiles yields them. The names are joined with commas
    ''' and then split again.
    ''' </summary>
    Public Function GetLanguages() As String()
        ' On first run the folder is created together with one empty file for the current
        ' language, so the listing below finds at least that language.
        If Not IO.Directory.Exists(languagePath) Then
            IO.Directory.CreateDirectory(languagePath)
            ' File.Create returns an open FileStream, and Close releases it so that a later read
            ' in Change or an append in Lang can open the file. Loading this empty file gives an
            ' empty dictionary, so every lookup in Changed falls back to Lang's placeholder and
            ' fills the file with "key=Text not translated " lines.
            File.Create(languagePath & language & ".lng").Close()
        End If

        ' first stops a leading comma: the first name is assigned, and each later one is appended
        ' after a comma.
        Dim result As String = ""
        Dim first As Boolean = True
        For Each file As String In My.Computer.FileSystem.GetFiles(languagePath, FileIO.SearchOption.SearchTopLevelOnly, "*.lng")
            If first Then
                result = System.IO.Path.GetFileNameWithoutExtension(file)
            Else
                result &= "," & System.IO.Path.GetFileNameWithoutExtension(file)
            End If
            first = False
        Next
        ' If the folder exists but holds no ".lng" file, result stays empty and Split returns one
        ' empty string, not an empty array.
        Return result.Split(",")
    End Function

    ''' <summary>
    ''' A non-empty name is stored, and Change then loads it. An empty name leaves the field
    ''' unchanged and Change reloads the current language.
    ''' </summary>
    Public Sub SetLanguage(lang As String)
        If Not lang = "" Then language = lang
        Change(lang)
    End Sub

    ''' <summary>
    ''' Parses a language file into a dictionary and applies it at once through Changed. A missing
    ''' or unreadable file makes ReadAllText throw, and the exception is not caught here, so it
    ''' reaches the caller before any control changes.
    ''' </summary>
    Public Sub Change(lang As String)
        Dim variables As New Dictionary(Of String, String)
        If lang = "" Then lang = language
        ' The field is set before the file is read, so after a failed read it already holds the
        ' new name, and later placeholder appends from Lang go to that file.
        language = lang
        ' Any of CRLF, LF or CR ends a line. Because vbCrLf comes first among the separators, a
        ' CRLF pair is split as one break. Any empty pieces are dropped by the check below.
        Dim langFullText() As String = My.Computer.FileSystem.ReadAllText(languagePath & lang & ".lng").Split(New String() {vbCrLf, vbLf, vbCr}, StringSplitOptions.None)

        For Each line As String In langFullText
            If Not line = "" Then
                ' The text before the first "=" is the key and everything after it is the
                ' value, so a translation may itself contain "=". A line without "=" is skipped.
                Dim tmp() As String = line.Split(New Char() {"="c}, 2)
                ' Keys and values are not trimmed, and lookups are exact and case-sensitive.
                ' "Welcome = Hi" stores the key "Welcome " with the value " Hi", and a lookup for
                ' "Welcome" then misses.
                If tmp.Length = 2 Then
                    ' Removing before adding lets a repeated key take its last value: "A=1"
                    ' followed by "A=2" leaves A mapped to "2" and raises no duplicate-key
                    ' exception. Repeats do arise, because Lang can append the same placeholder
                    ' key more than once in one pass.
                    variables.Remove(tmp(0))
                    variables.Add(tmp(0), tmp(1))
                End If
            End If
        Next

        ' The dictionary lives only for this call. Changed copies the strings it needs, and
        ' nothing keeps the dictionary afterwards.
        Changed(variables)
    End Sub

    ''' <summary>
    ''' Writes one translated string per control caption or string member, reading each by a fixed
    ''' key. Keys absent from variables get Lang's placeholder text, and Lang records them in the
    ''' current language file.
    ''' </summary>
    Public Sub Changed(ByVal variables As Dictionary(Of String, String))

        ' Every assignment below shares this one Try, and the first exception ends the rest and
        ' is shown in a message box. Controls set before it show the new language, and the ones
        ' after it keep their old text. An IO failure while Lang appends a missing key is ignored
        ' there, so the lookup still returns the placeholder.
        Try

            ' Each key is the exact text that must appear before "=" in the language file. Its
            ' suffix, such as "_lbl" or "_btn", is only part of the key and is not checked against
            ' the kind of control that receives it.
            Form1.Label24.Text = Lang(variables, "SS_DonatorList_lbl")
            Form1.Label18.Text = Lang(variables, "SS_News_lbl")
            Form1.Label4.Text = Lang(variables, "SS_Service_lbl")
            Form1.Label2.Text = Lang(variables, "SS_ModStudioDesc_lbl")
            Form1.Button19.Text = Lang(variables, "SS_ModStudioOpen_btn")
            Form1.Label10.Text = Lang(variables, "SS_SavegameDesc_lbl")
            Form1.Button1.Text = Lang(variables, "SS_SavegameOpen_btn")
            Form1.Label12.Text = Lang(variables, "SS_ModControlDesc_lbl")
            Form1.Button2.Text = Lang(variables, "SS_ModControlOpen_btn")
            Form1.Label14.Text = Lang(variables, "SS_LogStudioDesc_lbl")
            Form1.Button3.Text = Lang(variables, "SS_LogStudioOpen_btn")
            Form1.Label20.Text = Lang(variables, "SS_FarmControlDesc_lbl")
            Form1.Button10.Text = Lang(variables, "SS_FarmControlOpen_btn")
            Form1.Label151.Text = Lang(variables, "SS_UpdateStatus_lbl")
            Form1.Label19.Text = Lang(variables, "SS_SelectModFolder_lbl")
            Form1.Button7.Text = Lang(variables, "SS_StartGame_btn")
            Form1.Button4.Text = Lang(variables, "SS_Donate_btn")
            Form1.Button97.Text = Lang(variables, "SS_OpenFolderControl_btn")

            ' FC_GameSettings_btn feeds both Button36 and Button90, and FC_ModSettings_btn feeds
            ' Button38 and Button91. If such a key is missing, Lang appends its placeholder line
            ' twice in one pass. Change's remove-then-add keeps one entry when the file is loaded
            ' again.
            Form1.Button36.Text = Lang(variables, "FC_GameSettings_btn")
            Form1.Button90.Text = Lang(variables, "FC_GameSettings_btn")
            Form1.Button38.Text = Lang(variables, "FC_ModSettings_btn")
            Form1.Button91.Text = Lang(variables, "FC_ModSettings_btn")
            Form1.Button22.Text = Lang(variables, "FC_BackToStart_btn")
            Form1.Label22.Text = Lang(variables, "FC_GameSettings_lbl")
            Form1.Label144.Text = Lang(variables, "FC_AdminDesc_lbl")
            Form1.Label196.Text = Lang(variables, "FC_DebugMode_lbl")
            Form1.Label197.Text = Lang(variables, "FC_SkipIntro_lbl")
            Form1.Button15.Text = Lang(variables, "FC_ResetGame_btn")
            Form1.Button59.Text = Lang(variables, "FC_Save_btn")
            Form1.Label23.Text = Lang(variables, "FC_ModSettings_lbl")
            Form1.Label198.Text = Lang(variables, "FC_MusicSettings_lbl")
            Form1.Button85.Text = Lang(variables, "FC_LocalFiles_btn")
            Form1.Button86.Text = Lang(variables, "FC_StreamFiles_btn")
            Form1.Button92.Text = Lang(variables, "FC_RFStreamSite_btn")
            Form1.Button94.Text = Lang(variables, "FC_AddStream_btn")
            Form1.Button89.Text = Lang(variables, "FC_RFFileSite_btn")
            Form1.Button87.Text = Lang(variables, "FC_AddMSFile_btn")
            Form1.Button88.Text = Lang(variables, "FC_RemMSFile_btn")

            Form1.Label28.Text = Lang(variables, "MS_AddDesc_lbl")
            Form1.Label71.Text = Lang(variables, "MS_SelectMod_lbl")
            Form1.Button21.Text = Lang(variables, "MS_BackToStart_btn")
            Form1.Button18.Text = Lang(variables, "MS_AddMod_btn")

            Form1.Label80.Text = Lang(variables, "MSE_SelectedMod_lbl")
            Form1.Label79.Text = Lang(variables, "MSE_SelectedModEdit_lbl")
            Form1.Button20.Text = Lang(variables, "MSE_SaveMod_btn")
            Form1.Button17.Text = Lang(variables, "MSE_BackToStart_btn")
            Form1.Label48.Text = Lang(variables, "MSE_SelectXML_lbl")
            Form1.Label31.Text = Lang(variables, "MSE_modDescSettings_lbl")
            Form1.Label32.Text = Lang(variables, "MSE_staticSettings_lbl")
            Form1.Label82.Text = Lang(variables, "MSE_GERName_lbl")
            Form1.Label29.Text = Lang(variables, "MSE_FRName_lbl")
            Form1.Label78.Text = Lang(variables, "MSE_ENName_lbl")
            Form1.Label72.Text = Lang(variables, "MSE_Version_lbl")
            Form1.Label73.Text = Lang(variables, "MSE_Author_lbl")
            Form1.MetroChecker3.Text = Lang(variables, "MSE_MPSupport_lbl")
            Form1.Label27.Text = Lang(variables, "MSE_Hash_lbl")
            Form1.Label76.Text = Lang(variables, "MSE_price_lbl")
            Form1.Label74.Text = Lang(variables, "MSE_lifetime_lbl")
            Form1.Label75.Text = Lang(variables, "MSE_category_lbl")
            Form1.Label96.Text = Lang(variables, "MSE_DynSettings_lbl")
            Form1.Button49.Text = Lang(variables, "MSE_SaveItem_btn")
            Form1.Label117.Text = Lang(variables, "MSE_SelectItem_lbl")
            ' These six targets take plain strings rather than a control's Text, so the new
            ' wording shows only where Form1 reads these members afterwards, not on anything
            ' already displayed.
            Form1.Metro3Item_Wheel = Lang(variables, "MSE_Metro3Item_Wheel")
            Form1.Metro3ItemLiquid = Lang(variables, "MSE_Metro3ItemLiquid")
            Form1.Metro3ItemEngine = Lang(variables, "MSE_Metro3ItemEngine")
            Form1.Metro3ItemFillValue = Lang(variables, "MSE_Metro3ItemFillValue")
            Form1.Metro3ItemMass = Lang(variables, "MSE_Metro3ItemMass")
            Form1.Metro3ItemDesign = Lang(variables, "MSE_Metro3ItemDesign")


            Form1.Button25.Text = Lang(variables, "SGSL_Save_btn")
            Form1.Button26.Text = Lang(variables, "SGSL_BackToStart_btn")
            Form1.Label34.Text = Lang(variables, "SGSL_SelectASaveGameDesc_lbl")
            Form1.Label89.Text = Lang(variables, "SGSL_DescOne_lbl")
            Form1.Button9.Text = Lang(variables, "SGSL_OpenSaveGame_btn")
            Form1.Label37.Text = Lang(variables, "SGSL_SelectCategory_lbl")
            Form1.Button41.Text = Lang(variables, "SGSL_SelectAllgemein_btn")
            Form1.Button29.Text = Lang(variables, "SGSL_SelectFillTypes_btn")
            Form1.Label84.Text = Lang(variables, "SGSA_Allgemein_lbl")
            Form1.Button28.Text = Lang(variables, "SGSA_Finish_btn")
            Form1.Button31.Text = Lang(variables, "SGSA_BackToStart_btn")

            Form1.Label84.Text = Lang(variables, "SGSA_AllgemeinName_lbl")
            Form1.Label85.Text = Lang(variables, "SGSA_DescOne_lbl")
            Form1.Label91.Text = Lang(variables, "SGSA_SelectedEdit_lbl")
            Form1.Label39.Text = Lang(variables, "SGSA_SelectFarm_lbl")
            Form1.Label61.Text = Lang(variables, "SGSA_FarmName_lbl")
            Form1.Label60.Text = Lang(variables, "SGSA_Color_lbl")
            Form1.Label59.Text = Lang(variables, "SGSA_debt_lbl")
            Form1.Label57.Text = Lang(variables, "SGSA_debt_rate_lbl")
            Form1.Label58.Text = Lang(variables, "SGSA_money_lbl")
            Form1.Label52.Text = Lang(variables, "SGSA_StopAndGo_lbl")
            Form1.Label50.Text = Lang(variables, "SGSA_FruitDestruction_lbl")
            Form1.Label47.Text = Lang(variables, "SGSA_WeedEnabled_lbl")
            Form1.Label55.Text = Lang(variables, "SGSA_PlayerName_lbl")
            Form1.Label56.Text = Lang(variables, "SGSA_SaveGameName_lbl")
            Form1.Label54.Text = Lang(variables, "SGSA_plantsdie_lbl")
            Form1.Label53.Text = Lang(variables, "SGSA_trafficEnabled_lbl")
            Form1.Label51.Text = Lang(variables, "SGSA_autmMotorStart_lbl")
            Form1.Label49.Text = Lang(variables, "SGSA_ploughEnabled_lbl")
            Form1.Label46.Text = Lang(variables, "SGSA_limeEnabled_lbl")
            Form1.Label40.Text = Lang(variables, "SGSA_diffculty_lbl")
            Form1.Label45.Text = Lang(variables, "SGSA_fuelLevel_lbl")
            Form1.Label44.Text = Lang(variables, "SGSA_helperFuel_lbl")
            Form1.Label43.Text = Lang(variables, "SGSA_helperSeeds_lbl")
            Form1.Label42.Text = Lang(variables, "SGSA_helperFerlitzer_lbl")
            Form1.Label136.Text = Lang(variables, "SGSA_autoSaveInt_lbl")
            Form1.Label137.Text = Lang(variables, "SGSA_dirtState_lbl")
            Form1.Label138.Text = Lang(variables, "SGSA_economyDiffculty_lbl")


            ' These button captions use keys ending in "_lbl". The file must contain the keys
            ' exactly as written here.
            Form1.Button27.Text = Lang(variables, "SGSF_finish_lbl")
            Form1.Button33.Text = Lang(variables, "SGSF_BackToStart_lbl")

            Form1.Label113.Text = Lang(variables, "SGSF_Title_lbl")
            Form1.Label112.Text = Lang(variables, "SGSF_Desc_lbl")
            Form1.Label36.Text = Lang(variables, "SGSF_SelectEdit_lbl")
            Form1.Label68.Text = Lang(variables, "SGSF_SelectItem_lbl")
            Form1.Label152.Text = Lang(variables, "SGSF_DescTwo_lbl")

            Form1.Button113.Text = Lang(variables, "MCM_LoadMods_btn")
            Form1.Button115.Text = Lang(variables, "MCM_GoToFolder_btn")
            Form1.Button37.Text = Lang(variables, "MCM_BackToStart_btn")
            Form1.Label142.Text = Lang(variables, "MCM_ActiveModFolder_lbl")
            Form1.Label174.Text = Lang(variables, "MCM_ActiveModFolder_lbl")
            Form1.Button53.Text = Lang(variables, "MCM_ActivateMod_btn")
            Form1.Button23.Text = Lang(variables, "MCM_DeactivateMod_btn")
            Form1.Button50.Text = Lang(variables, "MCM_EditMod_btn")
            Form1.Button47.Text = Lang(variables, "MCM_ModDetails_btn")
            Form1.Button52.Text = Lang(variables, "MCM_RemoveMod_btn")
            Form1.Button40.Text = Lang(variables, "MCF_GoToMod_btn")
            Form1.Button42.Text = Lang(variables, "MCF_BackToStart_btn")
            Form1.Label83.Text = Lang(variables, "MCF_ActivateModFolder_lbl")
            Form1.Button56.Text = Lang(variables, "MCF_SetActive_btn")
            Form1.Button45.Text = Lang(variables, "MCF_OpenFolder_btn")
            Form1.Button44.Text = Lang(variables, "MCF_DownloadMods_btn")
            Form1.Button43.Text = Lang(variables, "MCF_FolderDetails_btn")
            Form1.Button54.Text = Lang(variables, "MCF_AddFolder_btn")
            Form1.Button55.Text = Lang(variables, "MCF_RemoveFolder_btn")


            Form1.Button61.Text = Lang(variables, "S_Save_btn")
            Form1.Button16.Text = Lang(variables, "S_BackToStart_btn")
            Form1.Label25.Text = Lang(variables, "S_Title_lbl")
            Form1.Label148.Text = Lang(variables, "S_ASettings_lbl")
            Form1.Label150.Text = Lang(variables, "S_UpdateCheck_lbl")
            Form1.Label146.Text = Lang(variables, "S_FS19_UpdateCheck_lbl")
            Form1.Label147.Text = Lang(variables, "S_username_lbl")
            Form1.Label149.Text = Lang(variables, "S_Lang_lbl")
            Form1.Label145.Text = Lang(variables, "S_AnimationSpeed_lbl")
            Form1.Button13.Text = Lang(variables, "S_StartFirstStart_btn")
            Form1.Label155.Text = Lang(variables, "S_StartFirstStartDesc_lbl")
            Form1.Label162.Text = Lang(variables, "S_PathSettings_lbl")
            Form1.Label171.Text = Lang(variables, "S_MyGamesDesc_lbl")
            Form1.Button68.Text = Lang(variables, "S_ChangePathOne_btn")
            Form1.Label169.Text = Lang(variables, "S_InstallPathDesc_lbl")
            Form1.Button65.Text = Lang(variables, "S_ChangePathTwo_btn")
            Form1.Label168.Text = Lang(variables, "S_exePathDesc_lbl")
            Form1.Button60.Text = Lang(variables, "S_ChangePathThree_btn")
            Form1.Button69.Text = Lang(variables, "S_ChangePathFour_btn")

            Form1.Button58.Text = Lang(variables, "SL_DeleteLog_btn")
            Form1.Button57.Text = Lang(variables, "SL_ReadLog_btn")
            Form1.Button51.Text = Lang(variables, "SL_BackToStart_btn")
            Form1.Label161.Text = Lang(variables, "SL_DescOne_lbl")
            Form1.Label170.Text = Lang(variables, "SL_DescTwo_lbl")
            Form1.Button74.Text = Lang(variables, "SL_Total_btn")
            Form1.Button64.Text = Lang(variables, "SL_OK_btn")
            Form1.Button70.Text = Lang(variables, "SL_WARN_btn")
            Form1.Button72.Text = Lang(variables, "SL_ERR_btn")
            Form1.Button83.Text = Lang(variables, "SL_AddReport_btn")


            ' Message strings follow, stored on Form1 for later use. Here too the key can differ
            ' from the member name, e.g. LognotFound reads "LogNotFound", and the file must match
            ' the key's case.
            Form1.LogLoaded = Lang(variables, "LogLoaded")
            Form1.LognotFound = Lang(variables, "LogNotFound")
            Form1.SettingsSave = Lang(variables, "SettingsSave")
            Form1.SelectFolder = Lang(variables, "SelectFolder")
            Form1.ErrorRemLog = Lang(variables, "ErrorRemLog")
            Form1.LogRem = Lang(variables, "LogRem")
            Form1.LogGoLoaded = Lang(variables, "LogGoLoaded")
            Form1.LogToBig1 = Lang(variables, "LogToBig1")
            Form1.LogToBig2 = Lang(variables, "LogToBig2")
            Form1.GameStartet = Lang(variables, "GameStartet")
            Form1.GameGoStartet = Lang(variables, "GameGoStartet")
            Form1.GamePathChange = Lang(variables, "GamePathChange")
            Form1.LoadModFolder = Lang(variables, "LoadModFolder")
            Form1.ModsLoading = Lang(variables, "ModsLoading")
            Form1.TryClearModEdit = Lang(variables, "TryClearModEdit")
            Form1.Aborting = Lang(variables, "Aborting")
            Form1.SaveGameIsLoading = Lang(variables, "SaveGameIsLoading")
            Form1.FolderReset = Lang(variables, "FolderReset")
            Form1.YouMustSelectAFile = Lang(variables, "YouMustSelectAFile")
            Form1.WillYouResetSure = Lang(variables, "WillYouResetSure")
            Form1.WillYouResetTitle = Lang(variables, "WillYouResetTitle")
            Form1.WillYouReset2 = Lang(variables, "WillYouReset2")
            Form1.WillYouReset1 = Lang(variables, "WillYouReset1")
            Form1.GameReset1 = Lang(variables, "GameReset1")
            Form1.GameReset2 = Lang(variables, "GameReset2")
            Form1.ModFileIsLoading = Lang(variables, "ModFileIsLoading")
            Form1.ModIsDeaktiviert = Lang(variables, "ModIsDeaktiviert")
            Form1.ModIsAktiviert = Lang(variables, "ModIsAktiviert")
            Form1.DownloadALLMods = Lang(variables, "DownloadALLMods")
            Form1.ItemSave = Lang(variables, "ItemSave")
            Form1.ModIsSaving = Lang(variables, "ModIsSaving")
            Form1.WaitOfInteraktion = Lang(variables, "WaitOfInteraktion")
            Form1.ModEditGoClear = Lang(variables, "ModEditGoClear")
            Form1.ModEditIsClear = Lang(variables, "ModEditIsClear")
            Form1.LoadModFile = Lang(variables, "LoadModFile")
            Form1.EditNotChange1 = Lang(variables, "EditNotChange1")
            Form1.EditNotChange2 = Lang(variables, "EditNotChange2")
            Form1.EditNotChangeTitle = Lang(variables, "EditNotChangeTitle")
            Form1.Welcome = Lang(variables, "Welcome")
            ' These member names drop the "MS_" prefix that their keys carry.
            Form1.StartModUpload = Lang(variables, "MS_StartModUpload")
            Form1.UploadMod = Lang(variables, "MS_UploadMod")
            Form1.ModFileIsUploaded = Lang(variables, "MS_ModFileIsUploaded")
            Form1.WaitForUserInput = Lang(variables, "MS_WaitForUserInput")
            Form1.ModFileNotSupTitle = Lang(variables, "MS_ModFileNotSupTitle")
            Form1.ModFileNotSup1 = Lang(variables, "MS_ModFileNotSup1")
            Form1.ModFileNotSup2 = Lang(variables, "MS_ModFileNotSup2")
            Form1.ModFileNotSupFile = Lang(variables, "MS_ModFileNotSupFile")


            ' From here the strings go to other forms. Each group follows the same rule: a key
            ' missing from the file gives the placeholder.
            InstallFS.Label1.Text = Lang(variables, "IF_TP1_MainText_lbl")
            InstallFS.Button25.Text = Lang(variables, "IF_TP1_StartConf_btn")
            InstallFS.Label2.Text = Lang(variables, "IF_TP2_TitleDesc_lbl")
            InstallFS.Label3.Text = Lang(variables, "IF_TP2_TitleDesc2_lbl")
            InstallFS.Label4.Text = Lang(variables, "IF_TP2_Name_lbl")
            InstallFS.Button1.Text = Lang(variables, "IF_TP2_GoNextPage_btn")

            InstallFS.Label6.Text = Lang(variables, "IF_TP3_TitleDesc_lbl")
            InstallFS.Label5.Text = Lang(variables, "IF_TP3_Desc_lbl")
            InstallFS.Label163.Text = Lang(variables, "IF_TP3_mygamespath_lbl")
            InstallFS.Button68.Text = Lang(variables, "IF_TP3_SetPath1_btn")
            InstallFS.Button3.Text = Lang(variables, "IF_TP3_SetPath2_btn")
            InstallFS.Label7.Text = Lang(variables, "IF_TP3_InstallPath_lbl")
            InstallFS.Button2.Text = Lang(variables, "IF_TP3_GoNext_lbl")

            InstallFS.Label9.Text = Lang(variables, "IF_TP4_Title_lbl")
            InstallFS.Label8.Text = Lang(variables, "IF_TP4_Desc_lbl")
            InstallFS.Label12.Text = Lang(variables, "IF_TP4_modfolder_lbl")
            InstallFS.Button8.Text = Lang(variables, "IF_TP4_SetModF_lbl")
            InstallFS.Label10.Text = Lang(variables, "IF_TP4_SetExeDesc_lbl")
            InstallFS.Button6.Text = Lang(variables, "IF_TP4_SetExe_btn")
            InstallFS.Button5.Text = Lang(variables, "IF_TP4_SetSteam_btn")
            InstallFS.Button4.Text = Lang(variables, "IF_TP4_GoNext_btn")

            InstallFS.Label14.Text = Lang(variables, "IF_TP5_FinishTitle_lbl")
            InstallFS.Label13.Text = Lang(variables, "IF_TP5_FinishDesc_lbl")
            InstallFS.Button9.Text = Lang(variables, "IF_TP5_FinishConfig_btn")
            InstallFS.Button10.Text = Lang(variables, "IF_TP5_RestartConfig_btn")

            InstallFS.DefaultModIF = Lang(variables, "DefaultModIF")
            InstallFS.SelectModFolderIF = Lang(variables, "SelectModFolderIF")
            InstallFS.IFYouName = Lang(variables, "IFYouName")
            InstallFS.IFYouMyGames = Lang(variables, "IFYouMyGames")
            InstallFS.IFYouApp = Lang(variables, "IFYouApp")
            InstallFS.IFYouLog = Lang(variables, "IFYouLog")
            InstallFS.IFNeedInfos = Lang(variables, "IFNeedInfos")
            InstallFS.IFSelectPath = Lang(variables, "IFSelectPath")


            FolderInfo.Label2.Text = Lang(variables, "FI_Typ_lbl")
            FolderInfo.Label3.Text = Lang(variables, "FI_TypOutPut_lbl")
            FolderInfo.Label5.Text = Lang(variables, "FI_Loc_lbl")
            FolderInfo.Label7.Text = Lang(variables, "FI_Size_lbl")
            FolderInfo.Label9.Text = Lang(variables, "FI_Files_lbl")
            FolderInfo.Label11.Text = Lang(variables, "FI_Create_lbl")
            FolderInfo.Button3.Text = Lang(variables, "FI_CreateBackup_btn")
            FolderInfo.Button1.Text = Lang(variables, "FI_MoveFolder_btn")
            FolderInfo.Button5.Text = Lang(variables, "FI_SetAktive_btn")
            FolderInfo.Button2.Text = Lang(variables, "FI_DeleteFolder_btn")
            FolderInfo.Label12.Text = Lang(variables, "FI_CreateBackupINFO_lbl")
            ' The FolderInfo string members take the "FI_"-prefixed keys, in the same way as the
            ' Form1 messages.
            FolderInfo.DirMoveFinish = Lang(variables, "FI_DirMoveFinish")
            FolderInfo.DirDelete = Lang(variables, "FI_DirDelete")
            FolderInfo.SelLocation = Lang(variables, "FI_SelLocation")
            FolderInfo.UseNewPath = Lang(variables, "FI_UseNewPath")
            FolderInfo.UseNewPathTitle = Lang(variables, "FI_UseNewPathTitle")
            FolderInfo.SelSavePointBackup = Lang(variables, "FI_SelSavePointBackup")
            FolderInfo.DirFilesCount = Lang(variables, "FI_DirFilesCount")


            FileModInfo.Label2.Text = Lang(variables, "MI_Typ_lbl")
            FileModInfo.Label5.Text = Lang(variables, "MI_Loc_lbl")
            FileModInfo.Label6.Text = Lang(variables, "MI_Size_lbl")
            FileModInfo.Label9.Text = Lang(variables, "MI_Hash_lbl")
            FileModInfo.Label11.Text = Lang(variables, "MI_Create_lbl")
            FileModInfo.Button1.Text = Lang(variables, "MI_CopyFile_btn")
            FileModInfo.Button3.Text = Lang(variables, "MI_DeleteFile_btn")
            FileModInfo.SelectSavePathFIle = Lang(variables, "MI_SelectSavePathFIle")

            AddFolder.Label1.Text = Lang(variables, "AddFolder_ModFolderTitle_lbl")
            AddFolder.Label3.Text = Lang(variables, "AddFolder_Name_lbl")
            AddFolder.Label4.Text = Lang(variables, "AddFolder_ModPath_lbl")
            AddFolder.Label2.Text = Lang(variables, "AddFolder_ServerData_lbl")
            AddFolder.Label6.Text = Lang(variables, "AddFolder_Username_lbl")
            AddFolder.Label5.Text = Lang(variables, "AddFolder_URL_lbl")
            AddFolder.Label7.Text = Lang(variables, "AddFolder_password_lbl")
            AddFolder.Button3.Text = Lang(variables, "AddFolder_AddFolder_btn")
            AddFolder.SelectModFolder = Lang(variables, "AddFolder_SelectModFolder")

            LogFix.Label2.Text = Lang(variables, "LF_FixDesc_lbl")
            LogFix.LF_NoSuggestet = Lang(variables, "LF_NoSuggestet")
            LogFix.LF_SelectEntry = Lang(variables, "LF_SelectEntry")
            LogFix.Button1.Text = Lang(variables, "LF_OK_btn")
            LogFix.Button2.Text = Lang(variables, "LF_SendLog_btn")

            LogFixSendLog.Button2.Text = Lang(variables, "LFSL_SendNo_btn")
            LogFixSendLog.Button1.Text = Lang(variables, "LFSL_SendYes_btn")
            LogFixSendLog.ThxForSendLog = Lang(variables, "LFSL_ThxForSendLog")
            LogFixSendLog.Label1.Text = Lang(variables, "LFSL_Desc_lbl")

            ' S_BackToStart_btn is read a second time here, so Button77 and Button16 always show
            ' the same caption.
            Form1.Button77.Text = Lang(variables, "S_BackToStart_btn")
            Form1.TextNotLong = Lang(variables, "H_TextNLong")
            Form1.Label194.Text = Lang(variables, "H_SendFeedback_lbl")
            Form1.Button84.Text = Lang(variables, "H_SendFeedback_btn")


        Catch ex As Exception
            ' Only the message is shown, and Changed still returns normally, so Change and
            ' SetLanguage cannot tell that part of the interface kept its old text.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Looks up key in variables. A key that is missing is reported back as the fixed text "Text
    ''' not translated", so every control still gets a caption.
    ''' </summary>
    Public Function Lang(ByVal variables As Dictionary(Of String, String), ByVal key As String) As String
        Try
            'returns value for key {KEY} in loaded language-variables
            Lang = variables(key)
        Catch ex As Exception
            ' Leading with CR LF starts the entry on its own line even if the file does not end
            ' with a line break. If it does end with one, an empty line results, and Change skips
            ' it. The stored value ends in a space, so after the next load the missing key shows
            ' "Text not translated " with a trailing space, unlike the string returned below.
            Dim t As String = vbCr & vbLf & key & "=Text not translated "
            Try
                ' The append goes to the file named by the language field. After Change that is
                ' the file just loaded, so the missing key is present on the next load and is not
                ' appended again. Example: SS_News_lbl missing from German.lng adds
                ' "SS_News_lbl=Text not translated " to that file.
                My.Computer.FileSystem.WriteAllText(languagePath & language & ".lng", t, True)
            Catch
            End Try
            ' This is reached whether the append succeeded or not, so the caller always gets a
            ' non-empty string and never an exception from a missing key.
            Lang = "Text not translated"

        End Try
    End Function

End Class
