<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the board as the program joins it: the form shown, its timer's Tick handler called as the
''' timer calls it, and the labels read by name. Each test works in a new temporary folder, where
''' the program looks for resultBoard.txt, and starts from the default settings.
''' </summary>
Public Class FormMainTests
    Implements IDisposable

    ''' <summary>
    ''' Kept so Dispose can make it current again before the work folder is deleted.
    ''' </summary>
    Private ReadOnly startFolder As String = Directory.GetCurrentDirectory()
    ''' <summary>
    ''' xUnit builds a new class instance for each test, so each test gets its own random folder and
    ''' never sees another test's resultBoard.txt.
    ''' </summary>
    Private ReadOnly workFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(workFolder)
        ' WriteResults writes resultBoard.txt by a relative name, so the work folder must be
        ' current before any file is written or any board is shown.
        Directory.SetCurrentDirectory(workFolder)
        ' Reset returns the settings to their defaults, so a placement saved when an earlier
        ' test's form closed does not carry over.
        Global.ResultBoard.My.Settings.Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list first, because closing a form removes it from OpenForms during
        ' the loop. Each close also raises FormClosed, which saves the placement.
        For Each openForm In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Close()
        Next
        Directory.SetCurrentDirectory(startFolder)
        Directory.Delete(workFolder, True)
    End Sub

    <Fact>
    Public Sub StartMakesFormMainTheMainFormTitledWithTheFileVersion()
        Dim mainForm As Form = Nothing
        Dim closeWhenIdle As EventHandler = Nothing
        ' Idle fires once the message loop started by the entry point is waiting. The handler
        ' removes itself, keeps the main form and closes it, which ends the loop and lets Invoke
        ' return.
        closeWhenIdle = Sub(sender, e)
                            RemoveHandler Application.Idle, closeWhenIdle
                            mainForm = Global.ResultBoard.My.Application.ApplicationContext.MainForm
                            mainForm.Close()
                        End Sub
        AddHandler Application.Idle, closeWhenIdle

        ' The entry point runs the application's startup as a real launch does and blocks until
        ' the main form closes.
        GetType(FormMain).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})

        ' Reading the attribute makes the expected suffix follow whatever file version the
        ' assembly carries.
        Dim fileVersion = GetType(FormMain).Assembly.GetCustomAttribute(Of AssemblyFileVersionAttribute)().Version
        Assert.IsType(Of FormMain)(mainForm)
        Assert.EndsWith("  " & fileVersion, mainForm.Text)
    End Sub

    <Fact>
    Public Sub ResultsFileFillsTheHeaderAndTheRows()
        WriteResults("#Spring Cup|Class A|Final", "1|Taro|Team R|12|10:12.345|48.123", "2|Jiro|Team B|11|10:15.001|49.5")
        Dim board = ShowBoard()

        Tick(board)

        Assert.Equal("Spring Cup", LabelText(board, "GroupBoxEventName"))
        Assert.Equal("Class A", LabelText(board, "LabelClass"))
        Assert.Equal("Final", LabelText(board, "LabelResultType"))
        Assert.Equal({"1", "Taro", "Team R", "12L", "10:12.345", "48.123"}, RowTexts(board, 1))
        ' The best lap 49.5 is shown with three decimals, as "49.500".
        Assert.Equal({"2", "Jiro", "Team B", "11L", "10:15.001", "49.500"}, RowTexts(board, 2))
        AssertRowsEmpty(board, 3, 25)
    End Sub

    <Fact>
    Public Sub BoardIsReadAgainOnlyWhenTheWriteTimeChanges()
        ' The same fixed time is given to two different writes, so the second write looks
        ' unchanged to the timer.
        Dim writeTime As New DateTime(2026, 5, 1, 10, 0, 0)
        WriteResults("#Cup|A|Heat", "1|Taro|R|3|1:00.000|19.5", "2|Jiro|B|3|1:01.000|19.9", "3|Saburo|G|3|1:02.000|20.1")
        File.SetLastWriteTime("resultBoard.txt", writeTime)
        Dim board = ShowBoard()
        Tick(board)

        WriteResults("#Cup|A|Final", "1|Jiro|B|5|1:40.000|19.7")
        ' With the write time unchanged the tick skips the reload, so the three-row Heat board
        ' stays although the file now holds a Final.
        File.SetLastWriteTime("resultBoard.txt", writeTime)
        Tick(board)
        Assert.Equal("Heat", LabelText(board, "LabelResultType"))
        Assert.Equal("Saburo", LabelText(board, "LabelName3"))

        ' A change of five seconds triggers the reload. Rows 2 and 3 left from the three-row list
        ' have to be cleared.
        File.SetLastWriteTime("resultBoard.txt", writeTime.AddSeconds(5))
        Tick(board)
        Assert.Equal("Final", LabelText(board, "LabelResultType"))
        Assert.Equal("Jiro", LabelText(board, "LabelName1"))
        AssertRowsEmpty(board, 2, 3)

        WriteResults("#Cup|A|Final", "1|Saburo|G|6|2:00.000|19.6")
        ' FileShare.None makes the board's open fail inside the tick. The error is dropped, the
        ' write time is not stored and the board keeps its old rows.
        Using writer As New FileStream("resultBoard.txt", FileMode.Open, FileAccess.Write, FileShare.None)
            Tick(board)
        End Using
        ' The write time set by WriteResults still differs from the stored one, so once the file
        ' is released this tick loads it.
        Tick(board)
        Assert.Equal("Saburo", LabelText(board, "LabelName1"))
    End Sub

    <Fact>
    Public Sub WithNoFileTheBoardShowsThePlaceholders()
        Dim board = ShowBoard()
        Tick(board)
        Assert.Equal("Event Name Here", LabelText(board, "GroupBoxEventName"))
        AssertRowsEmpty(board, 1, 25)

        WriteResults("#Cup|A|Heat")
        Tick(board)
        ' With the file gone, each tick restores the placeholder header.
        File.Delete("resultBoard.txt")
        Tick(board)

        Assert.Equal("Event Name Here", LabelText(board, "GroupBoxEventName"))
        Assert.Equal("Result Type", LabelText(board, "LabelResultType"))
        Assert.Equal("Class Name", LabelText(board, "LabelClass"))
    End Sub

    <Fact>
    Public Sub ClosingSavesThePlacementAndTheNextFormTakesItBack()
        ' The first form opens maximized; it is set back to Normal before resizing, so the size
        ' and location set here are what get saved.
        Global.ResultBoard.My.Settings.MaxScreen = True
        Dim first = ShowBoard()
        first.WindowState = FormWindowState.Normal
        first.Size = New Size(1100, 760)
        first.Location = New Point(40, 30)
        first.Close()

        ' Reload reads the settings back from storage, which shows that closing actually saved
        ' them.
        Global.ResultBoard.My.Settings.Reload()
        Assert.Equal(1100, Global.ResultBoard.My.Settings.FormWidth)
        Assert.Equal(760, Global.ResultBoard.My.Settings.FormHight)
        Assert.Equal(40, Global.ResultBoard.My.Settings.FormPosX)
        Assert.Equal(30, Global.ResultBoard.My.Settings.FormPosY)
        Assert.False(Global.ResultBoard.My.Settings.MaxScreen)

        ' Saved as False, so it is set again to check that a maximized window still gets the saved
        ' size and location.
        Global.ResultBoard.My.Settings.MaxScreen = True
        Dim stateAfterLoad As FormWindowState
        Dim second = ShowBoard(stateAfterLoad)
        Assert.Equal(New Size(1100, 760), second.Size)
        Assert.Equal(New Point(40, 30), second.Location)
        Assert.Equal(FormWindowState.Maximized, stateAfterLoad)
    End Sub

    <Fact>
    Public Sub SavedPositionOnNoScreenIsPutBackAtTheOrigin()
        ' A point left of and above every attached screen.
        Global.ResultBoard.My.Settings.FormPosX = -5000
        Global.ResultBoard.My.Settings.FormPosY = -5000
        ' ChkWindowPos must also put the state back to Normal.
        Global.ResultBoard.My.Settings.MaxScreen = True

        Dim stateAfterLoad As FormWindowState
        Dim board = ShowBoard(stateAfterLoad)

        Assert.Equal(New Point(0, 0), board.Location)
        Assert.Equal(FormWindowState.Normal, stateAfterLoad)
    End Sub

    <Theory>
    <InlineData("2|Jiro|B|three|1:01.000|19.9")>
    <InlineData("2|Jiro|B|3|1:01.000|fast")>
    Public Sub RowWithoutANumberStopsTheReadAndKeepsTheRowsBeforeIt(badRow As String)
        ' The bad row sits between two good ones; row 3 is never reached.
        WriteResults("#Cup|A|Heat", "1|Taro|R|3|1:00.000|19.5", badRow, "3|Saburo|G|3|1:02.000|20.1")
        Dim board = ShowBoard()

        Tick(board)

        Assert.Equal("Taro", LabelText(board, "LabelName1"))
        AssertRowsEmpty(board, 2, 3)
    End Sub

    <Fact>
    Public Sub HeaderWithFewerThanThreeFieldsSkipsTheRestOfTheFile()
        ' The third header field is missing, so the read stops before the data row.
        WriteResults("#Cup|A", "1|Taro|R|3|1:00.000|19.5")
        Dim board = ShowBoard()

        Tick(board)

        AssertRowsEmpty(board, 1, 1)
    End Sub

    ''' <summary>Writes resultBoard.txt, with "|" standing for a tab.</summary>
    Private Shared Sub WriteResults(ParamArray lines() As String)
        File.WriteAllLines("resultBoard.txt", lines.Select(Function(line) line.Replace("|", vbTab)))
    End Sub

    ''' <summary>
    ''' Shows a new board. The window state is handed back as the board's own Load handler leaves
    ''' it: under Mono on 64-bit a shown form never reports Maximized.
    ''' </summary>
    Private Shared Function ShowBoard(Optional ByRef stateAfterLoad As FormWindowState = FormWindowState.Normal) As FormMain
        Dim board As New FormMain()
        Dim loadedState As FormWindowState
        ' FormMain_Load is attached when the form is built, so it runs before this handler and the
        ' state read here is the one it leaves.
        AddHandler board.Load, Sub(sender, e) loadedState = board.WindowState
        ' Show raises Load before it returns, so loadedState is already set.
        board.Show()
        stateAfterLoad = loadedState
        Return board
    End Function

    Private Shared Sub Tick(board As FormMain)
        ' The handler is private, so it is found by reflection and called with the form's own
        ' timer as sender.
        Dim handler = GetType(FormMain).GetMethod("TimerUpdate_Tick", BindingFlags.NonPublic Or BindingFlags.Instance)
        handler.Invoke(board, {board.TimerUpdate, EventArgs.Empty})
    End Sub

    Private Shared Function LabelText(board As FormMain, name As String) As String
        ' Searching all levels finds labels nested in the group box; Single fails if the name
        ' matches none or several.
        Return board.Controls.Find(name, True).Single().Text
    End Function

    Private Shared Function RowTexts(board As FormMain, row As Integer) As String()
        ' Label names are "Label", the column and the 1-based row, such as "LabelLap12".
        Return {"No", "Name", "Team", "Lap", "RaceTime", "BestLap"}.Select(Function(column) LabelText(board, "Label" & column & row)).ToArray()
    End Function

    Private Shared Sub AssertRowsEmpty(board As FormMain, firstRow As Integer, lastRow As Integer)
        For row = firstRow To lastRow
            Assert.Equal({"", "", "", "", "", ""}, RowTexts(board, row))
        Next
    End Sub

End Class
