' Reads a tab-separated results file into the RunInfos list and keeps a 25-row results board in
' step with it, and it also saves and restores the window's size and position. On each TimerUpdate
' tick, the code checks the file's last write time. When that time has changed, LoadEventData
' rebuilds RunInfos and the header labels, and then UpdateBoard is called. When the file is
' missing, the board goes back to its placeholder texts. On load, the window takes its stored
' bounds and is moved to the origin if its corner is on no screen. On close, the bounds are saved
' to the settings.
Imports System.IO

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Empties the six labels of one board row. pPos is zero-based, so 0 is row 1 and 24 is row 25.
    ''' A value outside 0 to 24 matches no case and changes nothing. pRunInfo is not read.
    ''' </summary>
    Private Sub ClearBoard(pPos As Integer, pRunInfo As CRunInfo)
        Select Case pPos
            Case 0
                LabelNo1.Text = ""
                LabelName1.Text = ""
                LabelTeam1.Text = ""
                LabelLap1.Text = ""
                LabelRaceTime1.Text = ""
                LabelBestLap1.Text = ""
            Case 1
                LabelNo2.Text = ""
                LabelName2.Text = ""
                LabelTeam2.Text = ""
                LabelLap2.Text = ""
                LabelRaceTime2.Text = ""
                LabelBestLap2.Text = ""
            Case 2
                LabelNo3.Text = ""
                LabelName3.Text = ""
                LabelTeam3.Text = ""
                LabelLap3.Text = ""
                LabelRaceTime3.Text = ""
                LabelBestLap3.Text = ""
            Case 3
                LabelNo4.Text = ""
                LabelName4.Text = ""
                LabelTeam4.Text = ""
                LabelLap4.Text = ""
                LabelRaceTime4.Text = ""
                LabelBestLap4.Text = ""
            Case 4
                LabelNo5.Text = ""
                LabelName5.Text = ""
                LabelTeam5.Text = ""
                LabelLap5.Text = ""
                LabelRaceTime5.Text = ""
                LabelBestLap5.Text = ""
            Case 5
                LabelNo6.Text = ""
                LabelName6.Text = ""
                LabelTeam6.Text = ""
                LabelLap6.Text = ""
                LabelRaceTime6.Text = ""
                LabelBestLap6.Text = ""
            Case 6
                LabelNo7.Text = ""
                LabelName7.Text = ""
                LabelTeam7.Text = ""
                LabelLap7.Text = ""
                LabelRaceTime7.Text = ""
                LabelBestLap7.Text = ""
            Case 7
                LabelNo8.Text = ""
                LabelName8.Text = ""
                LabelTeam8.Text = ""
                LabelLap8.Text = ""
                LabelRaceTime8.Text = ""
                LabelBestLap8.Text = ""
            Case 8
                LabelNo9.Text = ""
                LabelName9.Text = ""
                LabelTeam9.Text = ""
                LabelLap9.Text = ""
                LabelRaceTime9.Text = ""
                LabelBestLap9.Text = ""
            Case 9
                LabelNo10.Text = ""
                LabelName10.Text = ""
                LabelTeam10.Text = ""
                LabelLap10.Text = ""
                LabelRaceTime10.Text = ""
                LabelBestLap10.Text = ""
            Case 10
                LabelNo11.Text = ""
                LabelName11.Text = ""
                LabelTeam11.Text = ""
                LabelLap11.Text = ""
                LabelRaceTime11.Text = ""
                LabelBestLap11.Text = ""
            Case 11
                LabelNo12.Text = ""
                LabelName12.Text = ""
                LabelTeam12.Text = ""
                LabelLap12.Text = ""
                LabelRaceTime12.Text = ""
                LabelBestLap12.Text = ""
            Case 12
                LabelNo13.Text = ""
                LabelName13.Text = ""
                LabelTeam13.Text = ""
                LabelLap13.Text = ""
                LabelRaceTime13.Text = ""
                LabelBestLap13.Text = ""
            Case 13
                LabelNo14.Text = ""
                LabelName14.Text = ""
                LabelTeam14.Text = ""
                LabelLap14.Text = ""
                LabelRaceTime14.Text = ""
                LabelBestLap14.Text = ""
            Case 14
                LabelNo15.Text = ""
                LabelName15.Text = ""
                LabelTeam15.Text = ""
                LabelLap15.Text = ""
                LabelRaceTime15.Text = ""
                LabelBestLap15.Text = ""
            Case 15
                LabelNo16.Text = ""
                LabelName16.Text = ""
                LabelTeam16.Text = ""
                LabelLap16.Text = ""
                LabelRaceTime16.Text = ""
                LabelBestLap16.Text = ""
            Case 16
                LabelNo17.Text = ""
                LabelName17.Text = ""
                LabelTeam17.Text = ""
                LabelLap17.Text = ""
                LabelRaceTime17.Text = ""
                LabelBestLap17.Text = ""
            Case 17
                LabelNo18.Text = ""
                LabelName18.Text = ""
                LabelTeam18.Text = ""
                LabelLap18.Text = ""
                LabelRaceTime18.Text = ""
                LabelBestLap18.Text = ""
            Case 18
                LabelNo19.Text = ""
                LabelName19.Text = ""
                LabelTeam19.Text = ""
                LabelLap19.Text = ""
                LabelRaceTime19.Text = ""
                LabelBestLap19.Text = ""
            Case 19
                LabelNo20.Text = ""
                LabelName20.Text = ""
                LabelTeam20.Text = ""
                LabelLap20.Text = ""
                LabelRaceTime20.Text = ""
                LabelBestLap20.Text = ""
            Case 20
                LabelNo21.Text = ""
                LabelName21.Text = ""
                LabelTeam21.Text = ""
                LabelLap21.Text = ""
                LabelRaceTime21.Text = ""
                LabelBestLap21.Text = ""
            Case 21
                LabelNo22.Text = ""
                LabelName22.Text = ""
                LabelTeam22.Text = ""
                LabelLap22.Text = ""
                LabelRaceTime22.Text = ""
                LabelBestLap22.Text = ""
            Case 22
                LabelNo23.Text = ""
                LabelName23.Text = ""
                LabelTeam23.Text = ""
                LabelLap23.Text = ""
                LabelRaceTime23.Text = ""
                LabelBestLap23.Text = ""
            Case 23
                LabelNo24.Text = ""
                LabelName24.Text = ""
                LabelTeam24.Text = ""
                LabelLap24.Text = ""
                LabelRaceTime24.Text = ""
                LabelBestLap24.Text = ""
            Case 24
                LabelNo25.Text = ""
                LabelName25.Text = ""
                LabelTeam25.Text = ""
                LabelLap25.Text = ""
                LabelRaceTime25.Text = ""
                LabelBestLap25.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Puts the placeholder texts back into the three header labels and empties every row.
    ''' dummyRunInfo only fills the parameter that ClearBoard does not read.
    ''' </summary>
    Private Sub BoardAllClear()
        GroupBoxEventName.Text = "Event Name Here"
        LabelResultType.Text = "Result Type"
        LabelClass.Text = "Class Name"
        Dim posIndex As Integer
        ' The range 0 to 24 matches the 25 cases in ClearBoard. A wider range would clear nothing
        ' more.
        For posIndex = 0 To 24
            Call ClearBoard(posIndex, dummyRunInfo)
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds RunInfos from fileName. The list is emptied first, so a missing file leaves it
    ''' empty, and a read that fails partway keeps only the rows before the failure. The header
    ''' labels change only when a header line is read; otherwise they keep their earlier text.
    ''' </summary>
    Private Sub LoadEventData()
        RunInfos.Clear()
        If My.Computer.FileSystem.FileExists(fileName) Then
            Dim runInfo As CRunInfo
            ' FileShare.ReadWrite lets the file be opened while another process has it open for
            ' writing. The open is outside the Try, so a failure to open reaches the caller, where
            ' TimerUpdate_Tick catches it.
            Dim fs As New FileStream(fileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Dim sr As New StreamReader(fs)
            Dim lineText As String
            Dim headerItems() As String
            Dim dataItems() As String
            Try
                ' Peek returns -1 at the end of the stream, which ends the loop.
                While sr.Peek() > -1
                    lineText = sr.ReadLine()
                    ' Empty lines are skipped before Substring(0, 1), which needs at least one
                    ' character.
                    If lineText.Length > 0 Then
                        ' A header line starts with "#". After the mark, its tab fields are event
                        ' name, class and result type. For example, "#Cup<tab>Open<tab>Final"
                        ' shows Cup, Open and Final. When there are several header lines, the last
                        ' one wins. With two fields, the class is set and then index 2 throws.
                        ' With one field, index 1 throws before any label is set.
                        If lineText.Substring(0, 1) = "#" Then
                            headerItems = lineText.Substring(1).Split(ControlChars.Tab)
                            LabelClass.Text = headerItems(1)
                            LabelResultType.Text = headerItems(2)
                            GroupBoxEventName.Text = headerItems(0)
                        Else
                            ' A data row needs six tab-separated fields: position, name, the value
                            ' kept in Name_add, laps, race time, and the value kept in
                            ' BestLapTime. A row with fewer fields, or with text that CInt or
                            ' CDbl cannot convert, throws. That stops the read, and the rows
                            ' before it stay.
                            dataItems = lineText.Split(ControlChars.Tab)
                            runInfo = New CRunInfo
                            ' Pos is kept as the field text, so a position such as "DNF" is stored
                            ' as written.
                            runInfo.Pos = dataItems(0)
                            runInfo.Name = dataItems(1)
                            runInfo.Name_add = dataItems(2)
                            runInfo.Lap = CInt(dataItems(3))
                            runInfo.RaceTime = dataItems(4)
                            ' CDbl parses with the current culture, so "61.5" reads as 61.5 only
                            ' where the period is the decimal separator.
                            runInfo.BestLapTime = CDbl(dataItems(5))
                            RunInfos.Add(runInfo)
                        End If
                    End If
                End While
                ' Closing the StreamReader also closes the FileStream under it.
                sr.Close()
            Catch ex As Exception
                ' The exception is dropped after closing, so the caller cannot tell a partial load
                ' from a full one.
                sr.Close()
            End Try
        End If
    End Sub

    Private Sub TimerUpdate_Tick(sender As Object, e As EventArgs) Handles TimerUpdate.Tick
        ' Every exception in the tick is caught and ignored, so the timer keeps ticking after a
        ' failed open or a failure in UpdateBoard.
        Try
            If My.Computer.FileSystem.FileExists(fileName) Then
                ' Any difference from the stored time, earlier or later, counts as a change and
                ' causes a reload.
                Dim lastWriteTime As DateTime = My.Computer.FileSystem.GetFileInfo(fileName).LastWriteTime
                If fileLastUpdate <> lastWriteTime Then
                    ' The time is stored only after the load. If the file cannot be opened yet
                    ' (the writer still holds it), the next tick reads it again.
                    Call LoadEventData()
                    fileLastUpdate = lastWriteTime
                    Call UpdateBoard()
                End If
            Else
                ' The board is cleared again on every tick while the file is missing. RunInfos and
                ' fileLastUpdate are left as they were.
                Call BoardAllClear()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Storing the bounds on close is what lets LoadScreenPos bring them back on the next
        ' start.
        Call SaveScreenPos()
    End Sub
    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim VersionInfo As FileVersionInfo
        ' The file version of the running assembly is appended to the title that the designer set.
        VersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        Me.Text = Me.Text & "  " & VersionInfo.FileVersion
        ' The stored bounds are applied first, so ChkWindowPos tests the restored position rather
        ' than the designer default.
        Call LoadScreenPos()
        Call ChkWindowPos()
    End Sub

    ''' <summary>
    ''' Tests only the top-left corner against each screen's bounds, with both edges inclusive. With
    ''' one 1920 by 1080 screen at 0,0, a corner at (2000, 100) is on no screen, so the window moves
    ''' to (0, 0). A corner at (1920, 0) passes even though almost none of the window shows. The
    ''' first screen that holds the corner ends the check.
    ''' </summary>
    Private Sub ChkWindowPos()
        Dim scrX As Integer
        Dim scrY As Integer
        Dim scrW As Integer
        Dim scrH As Integer
        Dim scrIndex As Integer

        For scrIndex = 0 To Screen.AllScreens.Count - 1
            scrX = Screen.AllScreens(scrIndex).Bounds.X
            scrY = Screen.AllScreens(scrIndex).Bounds.Y
            scrW = Screen.AllScreens(scrIndex).Bounds.Width
            scrH = Screen.AllScreens(scrIndex).Bounds.Height

            If scrX <= Me.Location.X And Me.Location.X <= scrX + scrW And scrY <= Me.Location.Y And Me.Location.Y <= scrY + scrH Then
                Exit Sub
            End If
        Next
        Me.Location = New Point(0, 0)
        ' The window leaves the maximized state after being moved, so it opens at the origin at
        ' its stored size.
        Me.WindowState = FormWindowState.Normal
    End Sub
    ''' <summary>
    ''' While the window is maximized, Size and Location report the maximized bounds, so those are
    ''' the values stored alongside MaxScreen.
    ''' </summary>
    Private Sub SaveScreenPos()
        My.Settings.FormHight = Me.Size.Height
        My.Settings.FormWidth = Me.Size.Width
        My.Settings.FormPosX = Me.Location.X
        My.Settings.FormPosY = Me.Location.Y
        If Me.WindowState = FormWindowState.Maximized Then
            My.Settings.MaxScreen = True
        Else
            My.Settings.MaxScreen = False
        End If
        ' Settings changes are kept only in memory until Save writes them out.
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' The stored values are applied without any check. ChkWindowPos, called next by FormMain_Load,
    ''' handles a position left on a screen that is no longer attached.
    ''' </summary>
    Private Sub LoadScreenPos()
        Me.Size = New Size(My.Settings.FormWidth, My.Settings.FormHight)
        Me.Location = New Point(My.Settings.FormPosX, My.Settings.FormPosY)

        ' The size and location are set before the state, so a maximized window opens maximized on
        ' whatever screen holds the stored location.
        If My.Settings.MaxScreen Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    ''' <summary>
    ''' One result row as read from the file. Pos, Name, Name_add and RaceTime keep the field text
    ''' unchanged. Lap and BestLapTime are converted when read.
    ''' </summary>
    Public Class CRunInfo
        Public Property Pos As String
        Public Property Name As String
        Public Property Name_add As String
        Public Property Lap As Integer
        Public Property RaceTime As String
        Public Property BestLapTime As Double

    End Class
End Class
