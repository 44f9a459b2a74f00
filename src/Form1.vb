' Declares the state that Form1 keeps between its methods: two native Windows functions, a point,
' eight thread references, a block of public text fields, private counters and file-name strings,
' and the controls placed on the form. Nothing here is initialized. Strings, threads, the bitmap
' and the Object field start as Nothing, and the numeric fields and the Point start at zero until
' some method assigns them. Every control is declared WithEvents, so methods with Handles clauses
' can receive its events. The class is Partial, so its members merge with any other Partial
' declaration of Form1 into one type.
Imports System.IO
Imports System.Math
Imports System.Drawing.Drawing2D
Imports Ionic.Zip
Imports AxWMPLib
Imports MetroSuite
Imports System.Net
Imports System.ComponentModel
Imports System.Threading
Imports System.Xml.Serialization
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Win32 call that sets the minimum and maximum working-set sizes of the process whose handle
    ''' is passed. Passing -1 for both sizes asks Windows to trim the working set. The result is
    ''' nonzero on success and zero on failure.
    ''' </summary>
    Private Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal hProcess As IntPtr, ByVal dwMinimumWorkingSetSize As Integer, ByVal dwMaximumWorkingSetSize As Integer) As Integer

    ''' <summary>
    ''' Win32 key poll that reads the keyboard without needing focus. The high bit of the returned
    ''' Short (a negative value) means the virtual key is down now. The low bit means it was pressed
    ''' since the previous call. Being Shared, it can be called without a Form1 instance.
    ''' </summary>
    <DllImport("user32.dll")>
    Public Shared Function GetAsyncKeyState(ByVal vKey As Integer) As Short
    End Function

    ''' <summary>
    ''' Point is a value type, so this starts at (0, 0), and assigning it copies the coordinates
    ''' rather than sharing a reference.
    ''' </summary>
    Private myCoolPoint As Point

    ''' <summary>
    ''' Dim at class level makes these eight fields Private. Each stays Nothing until a Thread is
    ''' assigned. Code running on such a thread must not touch the form's controls directly; it has
    ''' to marshal through Invoke or BeginInvoke, because WinForms controls belong to the UI thread.
    ''' </summary>
    Dim neuerthread As Thread
    Dim neuerthread1 As Thread
    Dim neuerthread2 As Thread
    Dim neuerthread3 As Thread
    Dim neuerthread4 As Thread
    Dim neuerthread5 As Thread
    Dim neuerthread6 As Thread
    Dim neuerthread7 As Thread

    ''' <summary>
    ''' Public text fields that code outside the form can read or set. A field never assigned is
    ''' Nothing, and when it is concatenated into a message it yields an empty string rather than an
    ''' error.
    ''' </summary>
    Public SelectedItemLog As String
    Public SendLogDesc As String
    Public LogLoaded As String
    Public LognotFound As String
    Public SettingsSave As String
    Public SelectFolder As String
    Public ErrorRemLog As String
    Public LogRem As String
    Public LogGoLoaded As String
    Public LogToBig1 As String
    Public LogToBig2 As String
    Public GameStartet As String
    Public GameGoStartet As String
    Public GamePathChange As String
    Public LoadModFolder As String
    Public ModsLoading As String
    Public TryClearModEdit As String
    Public Aborting As String
    Public SaveGameIsLoading As String
    Public FolderReset As String
    Public YouMustSelectAFile As String
    Public WillYouResetSure As String
    Public WillYouResetTitle As String
    Public WillYouReset2 As String
    Public WillYouReset1 As String
    Public GameReset1 As String
    Public GameReset2 As String
    Public ModFileIsLoading As String
    Public ModIsDeaktiviert As String
    Public ModIsAktiviert As String
    Public DownloadALLMods As String
    Public ItemSave As String
    Public ModIsSaving As String
    Public WaitOfInteraktion As String
    Public ModEditGoClear As String
    Public ModEditIsClear As String
    Public LoadModFile As String
    Public EditNotChange1 As String
    Public EditNotChange2 As String
    Public EditNotChangeTitle As String
    Public Welcome As String
    Public TextNotLong As String
    Public Metro3Item_Wheel As String
    Public Metro3ItemLiquid As String
    Public Metro3ItemEngine As String
    Public Metro3ItemFillValue As String
    Public Metro3ItemMass As String
    Public Metro3ItemDesign As String
    Public StartModUpload As String
    Public UploadMod As String
    ''' <summary>
    ''' Unlike its String neighbours, this field is typed Object. Any value can be stored in it, and
    ''' member calls on it are resolved at run time, so a wrong member fails only when executed.
    ''' </summary>
    Public ModFileIsUploaded As Object
    Public WaitForUserInput As String
    Public ModFileNotSupTitle As String
    Public ModFileNotSup1 As String
    Public ModFileNotSup2 As String
    Public ModFileNotSupFile As String
    ''' <summary>
    ''' Private counters start at zero. Incrementing an Integer past 2,147,483,647 throws
    ''' OverflowException unless integer overflow checks are disabled for the project.
    ''' </summary>
    Private LoadCountFC As Integer
    Private NameS As String
    Private VersS As String
    Private AutorS As String
    Public CountFiles As Integer
    Public Cell1 As String
    Public Cell2 As String
    Public Cell3 As String
    Public Cell4 As String
    Private Cell5 As String
    Public LocalDatei As String
    Private sFileXMLName As String
    Private xFilex As String
    Private LoadCountFCD As Integer
    ''' <summary>
    ''' Double holds whole numbers exactly up to 2^53, so a byte count kept here stays exact for any
    ''' realistic file size and can be divided into fractional units without an integer cast.
    ''' </summary>
    Private DoubleBytes As Double
    Private UpState As String
    Private NowForFileName As String
    Private Datei1 As String
    Private Datei2 As String
    Private DayString As String
    Private MoneyString As String
    ''' <summary>
    ''' A Bitmap wraps an unmanaged GDI+ image. Replacing this reference without disposing the
    ''' previous Bitmap leaves that image alive until the garbage collector finalizes it.
    ''' </summary>
    Private LoadBMP As Bitmap
    Private LastFileMod As String

    ''' <summary>
    ''' Disposing an IContainer disposes every component that was added to it, which is how
    ''' non-visual components are released together with their owner.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring a control WithEvents makes its property an event binding. Assigning a new instance
    ''' detaches Handles-clause handlers from the old control and attaches them to the new one, and
    ''' setting it to Nothing disconnects them.
    ''' </summary>
    Friend WithEvents Panel133 As Panel
    Friend WithEvents Label98 As Label
    Friend WithEvents Panel134 As Panel
    Friend WithEvents MetroTextbox14 As MetroSuite.MetroTextbox
    Friend WithEvents Label99 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Panel117 As Panel
    Friend WithEvents Panel106 As Panel
    Friend WithEvents Label94 As Label
    Friend WithEvents Panel115 As Panel
    Friend WithEvents MetroTextbox12 As MetroSuite.MetroTextbox
    Friend WithEvents Label95 As Label
    Friend WithEvents MetroTextbox13 As MetroSuite.MetroTextbox
    Friend WithEvents Label97 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents Panel107 As Panel
    Friend WithEvents MetroTextbox11 As MetroSuite.MetroTextbox
    Friend WithEvents Label93 As Label
    Friend WithEvents MetroChecker4 As MetroSuite.MetroChecker
    Friend WithEvents MetroTextbox10 As MetroSuite.MetroTextbox
    Friend WithEvents Label87 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Panel136 As Panel
    Friend WithEvents Label102 As Label
    Friend WithEvents Panel138 As Panel
    Friend WithEvents Panel141 As Panel
    Friend WithEvents Label111 As Label
    Friend WithEvents MetroTextbox22 As MetroSuite.MetroTextbox
    Friend WithEvents Label114 As Label
    Friend WithEvents MetroTextbox23 As MetroSuite.MetroTextbox
    Friend WithEvents MetroChecker15 As MetroSuite.MetroChecker
    Friend WithEvents Panel140 As Panel
    Friend WithEvents Label108 As Label
    Friend WithEvents MetroTextbox19 As MetroSuite.MetroTextbox
    Friend WithEvents Label109 As Label
    Friend WithEvents MetroTextbox20 As MetroSuite.MetroTextbox
    Friend WithEvents MetroChecker14 As MetroSuite.MetroChecker
    Friend WithEvents Panel139 As Panel
    Friend WithEvents Label106 As Label
    Friend WithEvents MetroTextbox17 As MetroSuite.MetroTextbox
    Friend WithEvents Label105 As Label
    Friend WithEvents MetroTextbox16 As MetroSuite.MetroTextbox
    Friend WithEvents Label103 As Label
    Friend WithEvents MetroTextbox15 As MetroSuite.MetroTextbox
    Friend WithEvents MetroChecker13 As MetroSuite.MetroChecker
    Friend WithEvents Panel137 As Panel
    Friend WithEvents MetroChecker12 As MetroSuite.MetroChecker
    Friend WithEvents MetroChecker10 As MetroSuite.MetroChecker
    Friend WithEvents MetroChecker11 As MetroSuite.MetroChecker
    Friend WithEvents Label101 As Label
    Friend WithEvents Label100 As Label
    Friend WithEvents Panel135 As Panel
    Friend WithEvents MetroChecker9 As MetroSuite.MetroChecker
    Friend WithEvents MetroChecker7 As MetroSuite.MetroChecker
    Friend WithEvents MetroChecker8 As MetroSuite.MetroChecker
    Friend WithEvents MetroChecker6 As MetroSuite.MetroChecker
    Friend WithEvents MetroChecker5 As MetroSuite.MetroChecker
    Friend WithEvents MetroTabControl2 As MetroSuite.MetroTabControl
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents TabPage11 As TabPage
    Friend WithEvents Panel149 As Panel
    Friend WithEvents MetroTextbox31 As MetroSuite.MetroTextbox
    Friend WithEvents Label123 As Label
    Friend WithEvents MetroTextbox30 As MetroSuite.MetroTextbox
    Friend WithEvents Label122 As Label
    Friend WithEvents MetroTextbox27 As MetroSuite.MetroTextbox
    Friend WithEvents Label121 As Label
    Friend WithEvents Label118 As Label
    Friend WithEvents Panel148 As Panel
    Friend WithEvents Panel151 As Panel
    Friend WithEvents Label124 As Label
    Friend WithEvents MetroTextbox33 As MetroSuite.MetroTextbox
    Friend WithEvents Label125 As Label
    Friend WithEvents MetroTextbox34 As MetroSuite.MetroTextbox
    Friend WithEvents MetroChecker21 As MetroSuite.MetroChecker
    Friend WithEvents Panel144 As Panel
    Friend WithEvents Button85 As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabMusik As TabPage
    Friend WithEvents Panel222 As Panel
    ''' <summary>
    ''' Columns of a ListView are ColumnHeader objects. Each item's SubItems line up with the header
    ''' order, so inserting a header shifts which column every existing sub-item appears under.
    ''' </summary>
    Friend WithEvents ListView5 As ListView
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents TabStream As TabPage
    Friend WithEvents Button88 As Button
    Friend WithEvents Button87 As Button
    Friend WithEvents Panel223 As Panel
    Friend WithEvents Panel224 As Panel
    Friend WithEvents Panel225 As Panel
    Friend WithEvents Button89 As Button
    Friend WithEvents Panel39 As Panel
    Friend WithEvents Panel142 As Panel
    Friend WithEvents Button38 As Button
    Friend WithEvents Panel61 As Panel
    Friend WithEvents Button36 As Button
    Friend WithEvents Panel231 As Panel
    Friend WithEvents Button91 As Button
    Friend WithEvents Panel230 As Panel
    Friend WithEvents Button90 As Button
    Friend WithEvents ListView7 As ListView
    Friend WithEvents ColumnHeader17 As ColumnHeader
    Friend WithEvents Button92 As Button
    Friend WithEvents Button93 As Button
    Friend WithEvents Button94 As Button
    Friend WithEvents Panel232 As Panel
    Friend WithEvents Button96 As Button
    Friend WithEvents Button95 As Button
    Friend WithEvents Panel215 As Panel
    Friend WithEvents Panel233 As Panel
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop. Its handler can
    ''' update controls directly, but a slow handler blocks the form, and ticks do not arrive while
    ''' the UI thread is busy.
    ''' </summary>
    Friend WithEvents ReportGenerateScroll As System.Windows.Forms.Timer
    Friend WithEvents Button97 As Button
    Friend WithEvents Panel234 As Panel
    Friend WithEvents Panel235 As Panel
    Friend WithEvents Panel236 As Panel
    ''' <summary>
    ''' ListBox items are plain objects displayed by their ToString result. Removing items while
    ''' looping forward by index skips entries, so removals usually iterate backwards.
    ''' </summary>
    Friend WithEvents ListBox4 As ListBox
    Friend WithEvents Label163 As Label
    Friend WithEvents Panel237 As Panel
    Friend WithEvents Panel238 As Panel
    Friend WithEvents Label194 As Label
    Friend WithEvents Button84 As Button
    Friend WithEvents MetroTextbox65 As MetroSuite.MetroTextbox
    Friend WithEvents Panel239 As Panel
    Friend WithEvents Panel240 As Panel
    Friend WithEvents Button98 As Button
    Friend WithEvents Label195 As Label
    Friend WithEvents TabPage17 As TabPage
    Friend WithEvents Panel241 As Panel
    Friend WithEvents Panel242 As Panel
    Friend WithEvents Button99 As Button
    Friend WithEvents Label199 As Label
    Friend WithEvents TabPage18 As TabPage
    Friend WithEvents Button113 As Button
    ''' <summary>
    ''' A FlowLayoutPanel positions its children in the order they sit in its Controls collection,
    ''' wrapping to a new row or column when space runs out. Changing the add order or child index
    ''' moves a control visually.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents Panel299 As Panel
    Friend WithEvents Panel300 As Panel
    Friend WithEvents Button112 As Button
    Friend WithEvents Label293 As Label
    Friend WithEvents Button114 As Button
    Friend WithEvents Label294 As Label
    Friend WithEvents Panel305 As Panel
    Friend WithEvents Label295 As Label
    Friend WithEvents Label296 As Label

End Class
