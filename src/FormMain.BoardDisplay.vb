' Fills a fixed result board of 25 rows on the form from the RunInfos list. UpdateBoard drives the
' refresh: it passes each entry to WriteBoard for the row matching its list index, then hands the
' remaining rows up to index 24 to ClearBoard together with dummyRunInfo. WriteBoard maps a
' 0-based row index to the label set numbered one higher and fills six columns: position, name,
' Name_add, laps, race time and best lap. Any exception during a refresh is caught in UpdateBoard,
' which reports it only by setting the event group box caption to "error".
Option Strict On

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "リザルトボード表示"

    ''' <summary>
    ''' Unless an exception interrupts it, each call touches all 25 rows, so a shorter list than
    ''' last time leaves no stale entries below the new last row.
    ''' </summary>
    Private Sub UpdateBoard()
        Try
            ' List order decides row order: entry i goes to row i, whatever its Pos value. An
            ' empty list skips this loop entirely. Entries past index 24 are still passed to
            ' WriteBoard, which has no case for them, so they change nothing on the form.
            For lngPos = 0 To RunInfos.Count - 1
                WriteBoard(lngPos, RunInfos(lngPos))
            Next


            ' Clearing starts right after the last written row; for example, with 3 entries rows 3
            ' to 24 (22 rows) are cleared. With 25 or more entries the start is above 24, so the
            ' body never runs. The bound 24 matches the highest Case in WriteBoard.
            For lngPos = RunInfos.Count To 24
                ' The same dummyRunInfo object is passed for every cleared row; what the row ends
                ' up showing is decided inside ClearBoard.
                ClearBoard(lngPos, dummyRunInfo)
            Next


        Catch ex As Exception
            ' The Try covers both loops, so a failure at row k leaves rows before k updated and
            ' rows from k on as they were. The exception itself is discarded, and nothing in this
            ' method sets the caption back after a later successful refresh.
            GroupBoxEventName.Text = "error"
        End Try


    End Sub

    ''' <summary>
    ''' pPos is 0-based. For example, pPos 4 writes LabelNo5 through LabelBestLap5. Values outside 0
    ''' to 24 match no Case, and the call does nothing. A Nothing pRunInfo throws
    ''' NullReferenceException at the first member access; when called from UpdateBoard, that ends
    ''' up as the "error" caption.
    ''' </summary>
    Private Sub WriteBoard(ByVal pPos As Integer, ByVal pRunInfo As CRunInfo)
        Select Case pPos
            Case 0
                ' The number column shows the entry's own Pos, not the row index, so it can differ
                ' from the row's place if the list is not ordered by Pos. The explicit ToString is
                ' needed because Option Strict On rejects implicit narrowing conversions to the
                ' String Text property.
                LabelNo1.Text = pRunInfo.Pos.ToString
                LabelName1.Text = pRunInfo.Name
                LabelTeam1.Text = pRunInfo.Name_add
                ' The lap count gets a literal "L" suffix, so 12 shows as "12L" and 0 as "0L".
                LabelLap1.Text = pRunInfo.Lap.ToString & "L"
                ' Unlike the best-lap column, RaceTime is assigned without any formatting, so its
                ' text appears exactly as stored in the entry.
                LabelRaceTime1.Text = pRunInfo.RaceTime
                ' Always three decimals, so 65.4 shows as "65.400" and 65.4567 as "65.457". With
                ' no culture given, the decimal separator follows the current culture. The
                ' best-lap column shows BestLapTime.
                LabelBestLap1.Text = pRunInfo.BestLapTime.ToString("0.000")
            ' Cases 1 to 24 repeat the same six assignments for label sets 2 to 25. A change to
            ' any column's format has to be made in all 25 cases, or rows will display
            ' differently.
            Case 1
                LabelNo2.Text = pRunInfo.Pos.ToString
                LabelName2.Text = pRunInfo.Name
                LabelTeam2.Text = pRunInfo.Name_add
                LabelLap2.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime2.Text = pRunInfo.RaceTime
                LabelBestLap2.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 2
                LabelNo3.Text = pRunInfo.Pos.ToString
                LabelName3.Text = pRunInfo.Name
                LabelTeam3.Text = pRunInfo.Name_add
                LabelLap3.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime3.Text = pRunInfo.RaceTime
                LabelBestLap3.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 3
                LabelNo4.Text = pRunInfo.Pos.ToString
                LabelName4.Text = pRunInfo.Name
                LabelTeam4.Text = pRunInfo.Name_add
                LabelLap4.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime4.Text = pRunInfo.RaceTime
                LabelBestLap4.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 4
                LabelNo5.Text = pRunInfo.Pos.ToString
                LabelName5.Text = pRunInfo.Name
                LabelTeam5.Text = pRunInfo.Name_add
                LabelLap5.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime5.Text = pRunInfo.RaceTime
                LabelBestLap5.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 5
                LabelNo6.Text = pRunInfo.Pos.ToString
                LabelName6.Text = pRunInfo.Name
                LabelTeam6.Text = pRunInfo.Name_add
                LabelLap6.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime6.Text = pRunInfo.RaceTime
                LabelBestLap6.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 6
                LabelNo7.Text = pRunInfo.Pos.ToString
                LabelName7.Text = pRunInfo.Name
                LabelTeam7.Text = pRunInfo.Name_add
                LabelLap7.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime7.Text = pRunInfo.RaceTime
                LabelBestLap7.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 7
                LabelNo8.Text = pRunInfo.Pos.ToString
                LabelName8.Text = pRunInfo.Name
                LabelTeam8.Text = pRunInfo.Name_add
                LabelLap8.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime8.Text = pRunInfo.RaceTime
                LabelBestLap8.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 8
                LabelNo9.Text = pRunInfo.Pos.ToString
                LabelName9.Text = pRunInfo.Name
                LabelTeam9.Text = pRunInfo.Name_add
                LabelLap9.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime9.Text = pRunInfo.RaceTime
                LabelBestLap9.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 9
                LabelNo10.Text = pRunInfo.Pos.ToString
                LabelName10.Text = pRunInfo.Name
                LabelTeam10.Text = pRunInfo.Name_add
                LabelLap10.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime10.Text = pRunInfo.RaceTime
                LabelBestLap10.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 10
                LabelNo11.Text = pRunInfo.Pos.ToString
                LabelName11.Text = pRunInfo.Name
                LabelTeam11.Text = pRunInfo.Name_add
                LabelLap11.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime11.Text = pRunInfo.RaceTime
                LabelBestLap11.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 11
                LabelNo12.Text = pRunInfo.Pos.ToString
                LabelName12.Text = pRunInfo.Name
                LabelTeam12.Text = pRunInfo.Name_add
                LabelLap12.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime12.Text = pRunInfo.RaceTime
                LabelBestLap12.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 12
                LabelNo13.Text = pRunInfo.Pos.ToString
                LabelName13.Text = pRunInfo.Name
                LabelTeam13.Text = pRunInfo.Name_add
                LabelLap13.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime13.Text = pRunInfo.RaceTime
                LabelBestLap13.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 13
                LabelNo14.Text = pRunInfo.Pos.ToString
                LabelName14.Text = pRunInfo.Name
                LabelTeam14.Text = pRunInfo.Name_add
                LabelLap14.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime14.Text = pRunInfo.RaceTime
                LabelBestLap14.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 14
                LabelNo15.Text = pRunInfo.Pos.ToString
                LabelName15.Text = pRunInfo.Name
                LabelTeam15.Text = pRunInfo.Name_add
                LabelLap15.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime15.Text = pRunInfo.RaceTime
                LabelBestLap15.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 15
                LabelNo16.Text = pRunInfo.Pos.ToString
                LabelName16.Text = pRunInfo.Name
                LabelTeam16.Text = pRunInfo.Name_add
                LabelLap16.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime16.Text = pRunInfo.RaceTime
                LabelBestLap16.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 16
                LabelNo17.Text = pRunInfo.Pos.ToString
                LabelName17.Text = pRunInfo.Name
                LabelTeam17.Text = pRunInfo.Name_add
                LabelLap17.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime17.Text = pRunInfo.RaceTime
                LabelBestLap17.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 17
                LabelNo18.Text = pRunInfo.Pos.ToString
                LabelName18.Text = pRunInfo.Name
                LabelTeam18.Text = pRunInfo.Name_add
                LabelLap18.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime18.Text = pRunInfo.RaceTime
                LabelBestLap18.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 18
                LabelNo19.Text = pRunInfo.Pos.ToString
                LabelName19.Text = pRunInfo.Name
                LabelTeam19.Text = pRunInfo.Name_add
                LabelLap19.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime19.Text = pRunInfo.RaceTime
                LabelBestLap19.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 19
                LabelNo20.Text = pRunInfo.Pos.ToString
                LabelName20.Text = pRunInfo.Name
                LabelTeam20.Text = pRunInfo.Name_add
                LabelLap20.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime20.Text = pRunInfo.RaceTime
                LabelBestLap20.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 20
                LabelNo21.Text = pRunInfo.Pos.ToString
                LabelName21.Text = pRunInfo.Name
                LabelTeam21.Text = pRunInfo.Name_add
                LabelLap21.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime21.Text = pRunInfo.RaceTime
                LabelBestLap21.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 21
                LabelNo22.Text = pRunInfo.Pos.ToString
                LabelName22.Text = pRunInfo.Name
                LabelTeam22.Text = pRunInfo.Name_add
                LabelLap22.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime22.Text = pRunInfo.RaceTime
                LabelBestLap22.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 22
                LabelNo23.Text = pRunInfo.Pos.ToString
                LabelName23.Text = pRunInfo.Name
                LabelTeam23.Text = pRunInfo.Name_add
                LabelLap23.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime23.Text = pRunInfo.RaceTime
                LabelBestLap23.Text = pRunInfo.BestLapTime.ToString("0.000")
            Case 23
                LabelNo24.Text = pRunInfo.Pos.ToString
                LabelName24.Text = pRunInfo.Name
                LabelTeam24.Text = pRunInfo.Name_add
                LabelLap24.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime24.Text = pRunInfo.RaceTime
                LabelBestLap24.Text = pRunInfo.BestLapTime.ToString("0.000")
            ' Row 24 is the highest row both here and in UpdateBoard's clearing loop. Adding a
            ' 26th row would need a new Case here, new labels, and raising the bound 24 in
            ' UpdateBoard together.
            Case 24
                LabelNo25.Text = pRunInfo.Pos.ToString
                LabelName25.Text = pRunInfo.Name
                LabelTeam25.Text = pRunInfo.Name_add
                LabelLap25.Text = pRunInfo.Lap.ToString & "L"
                LabelRaceTime25.Text = pRunInfo.RaceTime
                ' The best-lap column is formatted here exactly as in the other 24 cases, so every
                ' row shows three decimals.
                LabelBestLap25.Text = pRunInfo.BestLapTime.ToString("0.000")
        End Select

    End Sub


#End Region

End Class
