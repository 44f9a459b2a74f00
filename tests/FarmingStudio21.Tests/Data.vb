Imports Ionic.Zip

''' <summary>The game's files and mod archives the tests run the program on.</summary>
Public Module Data
    ''' <summary>
    ''' Builds the game's settings folder that the tests read and change. It holds empty music and
    ''' modsSettings folders, a game.xml with startMode 0 and controls false, a gameSettings.xml
    ''' whose override is inactive, a three-line log and three savegames. Other tests depend on
    ''' these exact starting values, for example the debug switch starting unchecked.
    ''' </summary>
    Public Sub MakeMyGames(dir As String)
        Directory.CreateDirectory(dir & "/music")
        Directory.CreateDirectory(dir & "/modsSettings")
        File.WriteAllText(dir & "/game.xml", "<?xml version=""1.0"" encoding=""utf-8""?><game><startMode>0</startMode><development><controls>false</controls></development><logging><console enable=""false""/></logging></game>")
        File.WriteAllText(dir & "/gameSettings.xml", "<?xml version=""1.0"" encoding=""utf-8""?><gameSettings><modsDirectoryOverride active=""false"" directory=""""/></gameSettings>")
        ' The log has three lines: one Info, one Warning and one Error. LogStudioTests expects the
        ' counts 3, 1 and 1 from it, and its double-clicks on rows 1 and 2 land on the warning and
        ' the error line.
        File.WriteAllText(dir & "/log.txt", "2026-12-01 10:00 Info: game started" & vbCrLf & "2026-12-01 10:01 Warning: missing texture" & vbCrLf & "2026-12-01 10:02 Error: script failed" & vbCrLf)
        For i = 1 To 3
            ' Creates savegame1 to savegame3, named "Hof 1" to "Hof 3", one folder for each.
            MakeSavegame(dir & "/savegame" & i, "Hof " & i)
        Next
    End Sub

    ''' <summary>
    ''' Writes careerSavegame.xml, farms.xml and items.xml into dir. The name is concatenated into
    ''' the XML unescaped, both as savegameName and as the farm's name attribute, so it must be
    ''' plain text without quotes or angle brackets.
    ''' </summary>
    Public Sub MakeSavegame(dir As String, name As String)
        Directory.CreateDirectory(dir)
        File.WriteAllText(dir & "/careerSavegame.xml", "<?xml version=""1.0"" encoding=""utf-8""?><careerSavegame><settings><savegameName>" & name & "</savegameName><playerName>Bauer</playerName><mapTitle>Ravenport</mapTitle><saveDate>2026-12-01</saveDate><difficulty>2</difficulty><economicDifficulty>3</economicDifficulty><autoSaveInterval>15</autoSaveInterval><dirtInterval>2</dirtInterval><stopAndGoBraking>true</stopAndGoBraking><fruitDestruction>false</fruitDestruction><weedsEnabled>true</weedsEnabled><isPlantWitheringEnabled>false</isPlantWitheringEnabled><trafficEnabled>true</trafficEnabled><fuelUsageLow>false</fuelUsageLow><helperBuyFuel>true</helperBuyFuel><helperBuySeeds>true</helperBuySeeds><helperBuyFertilizer>false</helperBuyFertilizer></settings><statistics><money>120000</money><playTime>95.5</playTime></statistics></careerSavegame>")
        File.WriteAllText(dir & "/farms.xml", "<?xml version=""1.0"" encoding=""utf-8""?><farms><farm farmId=""1"" name=""" & name & """ color=""1"" loan=""0"" loanAnnualInterestRate=""0.04"" money=""120000""><finances><stats day=""3""><newVehiclesCost>100</newVehiclesCost><soldVehicles>0</soldVehicles><newAnimalsCost>0</newAnimalsCost><soldAnimals>0</soldAnimals><constructionCost>50</constructionCost><soldBuildings>0</soldBuildings><fieldPurchase>0</fieldPurchase><loanInterest>0</loanInterest></stats></finances></farm></farms>")
        ' items.xml holds two SiloPlaceable items, one with 100 WHEAT and one with 50 BARLEY, plus
        ' one Vehicle item without storage.
        File.WriteAllText(dir & "/items.xml", "<?xml version=""1.0"" encoding=""utf-8""?><items><item className=""SiloPlaceable"" id=""1"" filename=""silo.xml""><storage><node fillType=""WHEAT"" fillLevel=""100""/></storage></item><item className=""SiloPlaceable"" id=""2"" filename=""silo.xml""><storage><node fillType=""BARLEY"" fillLevel=""50""/></storage></item><item className=""Vehicle"" id=""3"" filename=""tractor.xml""/></items>")
    End Sub

    ''' <summary>
    ''' Lays out the files the update server hands out. FarmingStudio21 holds the version text, the
    ''' build number and the game version. FarmingStudio20 holds three news files, the donation text
    ''' and three state files. The mods folder starts empty.
    ''' </summary>
    Public Sub MakeServer(dir As String)
        Directory.CreateDirectory(dir & "/FarmingStudio21")
        Directory.CreateDirectory(dir & "/FarmingStudio20")
        File.WriteAllText(dir & "/FarmingStudio21/V_Version.vsr", "1.1.8.5 BETA")
        File.WriteAllText(dir & "/FarmingStudio21/Version.vsr", "18")
        File.WriteAllText(dir & "/FarmingStudio21/GameVersion.vsr", "1.7.1.0")
        For i = 1 To 3
            ' news1.vsr also serves as the reachable stream address in the AddMusic test.
            File.WriteAllText(dir & "/FarmingStudio20/news" & i & ".vsr", "Neuigkeit " & i)
        Next
        File.WriteAllText(dir & "/FarmingStudio20/spenden.vsr", "Danke an alle Spender")
        ' The three state files hold 1, 2 and 3. HomeTests expects Label5, Label6 and Label8 to
        ' read "Operational", "Maintenance" and "Not Operational" after the timer handler runs.
        File.WriteAllText(dir & "/FarmingStudio20/serverstate.vsr", "1")
        File.WriteAllText(dir & "/FarmingStudio20/systemstate.vsr", "2")
        File.WriteAllText(dir & "/FarmingStudio20/protokolstate.vsr", "3")
        ' SyncMods test puts archives into this folder to be served.
        Directory.CreateDirectory(dir & "/mods")
    End Sub

    ''' <summary>
    ''' Makes one enabled archive (.zip) and one disabled archive (.notuse). The Mod Studio list
    ''' shows only the .zip, while the cards show both, and their switch renames between the two
    ''' extensions.
    ''' </summary>
    Public Sub MakeMods(dir As String)
        Directory.CreateDirectory(dir)
        MakeMod(dir & "/FS19_Tractor.zip", "Traktor", "1.0.0.0", "Hans")
        MakeMod(dir & "/FS19_Trailer.notuse", "Anhänger", "2.1.0.0", "Grete")
    End Sub

    ''' <summary>
    ''' Writes a fresh zip at the given path holding modDesc.xml, a four-byte icon.dds and
    ''' xml/vehicle.xml. The title fills both the en and de entries, and the en description "A "
    ''' &amp; title is what a mod card shows after "Beschreibung: ".
    ''' </summary>
    Public Sub MakeMod(file As String, title As String, version As String, author As String)
        Using zip As New ZipFile()
            ' modDesc.xml is written as UTF-8 so titles with umlauts, such as the trailer's,
            ' survive into the card text the tests compare.
            zip.AddEntry("modDesc.xml", "<?xml version=""1.0"" encoding=""utf-8""?><modDesc descVersion=""43""><author>" & author & "</author><version>" & version & "</version><title><en>" & title & "</en><de>" & title & "</de></title><description><en>A " & title & "</en><de>Ein " & title & "</de></description><iconFilename>icon.dds</iconFilename><multiplayer supported=""true""/><storeItems><storeItem xmlFilename=""xml/vehicle.xml""/></storeItems></modDesc>", Text.Encoding.UTF8)
            zip.AddEntry("icon.dds", New Byte() {0, 1, 2, 3})
            ' The editor test reads price 5000, lifetime 600 and the wheel configurations Standard
            ' and Breit from here. It rewrites the component's solverIterationCount and mass,
            ' expecting the attributes to keep this order.
            zip.AddEntry("xml/vehicle.xml", "<?xml version=""1.0"" encoding=""utf-8""?><vehicle><base><components><component centerOfMass=""0 0.5 0"" solverIterationCount=""10"" mass=""7350""/></components></base><wheels><wheelConfigurations><wheelConfiguration name=""Standard"" brand=""Michelin"" price=""0""/><wheelConfiguration name=""Breit"" brand=""Mitas"" price=""1200""/></wheelConfigurations></wheels><storeData><price>5000</price><lifetime>600</lifetime><category>tractorsS</category></storeData></vehicle>")
            zip.Save(file)
        End Using
    End Sub
End Module
