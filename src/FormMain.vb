' Partial, designer-generated part of the main form: it declares labels named in row and column
' sets (number, name, lap, race time, team, best lap), thirteen panels, and the form state the
' rest of the class works with. That state is a list of CRunInfo entries, one spare CRunInfo, the
' time of the last file read, the name of the file to read, the race start time and the race
' length. The constructor builds the controls through InitializeComponent, and Dispose tears down
' the designer's component container along with the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the container throws, so the
        ' form's own resources are still released.
        Try
            ' When disposing is False the call comes from finalization, where managed objects must
            ' not be touched. The container can be Nothing if no component ever needed one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases its window handle and child controls here, so this call must
            ' stay last and must not be skipped.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses bind to these labels, and reassigning a field
    ''' moves those handlers to the new control. Friend exposes them to other code in the same
    ''' assembly.
    ''' </summary>
    Friend WithEvents LabelNo14 As System.Windows.Forms.Label
    Friend WithEvents LabelLap13 As System.Windows.Forms.Label
    Friend WithEvents LabelName13 As System.Windows.Forms.Label
    Friend WithEvents LabelNo13 As System.Windows.Forms.Label
    Friend WithEvents LabelRaceTime11 As System.Windows.Forms.Label
    Friend WithEvents LabelRaceTime13 As System.Windows.Forms.Label
    Friend WithEvents LabelLap11 As System.Windows.Forms.Label
    Friend WithEvents LabelName11 As System.Windows.Forms.Label
    Friend WithEvents LabelNo11 As System.Windows.Forms.Label
    Friend WithEvents LabelRaceTime12 As System.Windows.Forms.Label
    Friend WithEvents LabelLap12 As System.Windows.Forms.Label
    Friend WithEvents LabelName12 As System.Windows.Forms.Label
    Friend WithEvents LabelNo12 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap20 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap19 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap18 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap17 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap16 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap15 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap14 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap11 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap13 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap12 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap25 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap24 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap23 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap22 As System.Windows.Forms.Label
    Friend WithEvents LabelBestLap21 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam25 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam24 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam23 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam22 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam21 As System.Windows.Forms.Label
    Friend WithEvents LabelRaceTime25 As System.Windows.Forms.Label
    Friend WithEvents LabelLap25 As System.Windows.Forms.Label
    Friend WithEvents LabelName25 As System.Windows.Forms.Label
    Friend WithEvents LabelNo25 As System.Windows.Forms.Label
    Friend WithEvents LabelRaceTime24 As System.Windows.Forms.Label
    Friend WithEvents LabelLap24 As System.Windows.Forms.Label
    Friend WithEvents LabelName24 As System.Windows.Forms.Label
    Friend WithEvents LabelNo24 As System.Windows.Forms.Label
    Friend WithEvents LabelRaceTime23 As System.Windows.Forms.Label
    Friend WithEvents LabelLap23 As System.Windows.Forms.Label
    Friend WithEvents LabelName23 As System.Windows.Forms.Label
    Friend WithEvents LabelNo23 As System.Windows.Forms.Label
    Friend WithEvents LabelRaceTime22 As System.Windows.Forms.Label
    Friend WithEvents LabelLap22 As System.Windows.Forms.Label
    Friend WithEvents LabelName22 As System.Windows.Forms.Label
    Friend WithEvents LabelNo22 As System.Windows.Forms.Label
    Friend WithEvents LabelRaceTime21 As System.Windows.Forms.Label
    Friend WithEvents LabelLap21 As System.Windows.Forms.Label
    Friend WithEvents LabelName21 As System.Windows.Forms.Label
    Friend WithEvents LabelNo21 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    ''' <summary>
    ''' The panels are declared the same way as the labels, so Handles clauses can also target them.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Created by its initializer, so it starts empty and never Nothing, and code can add to or
    ''' loop over it without a null check.
    ''' </summary>
    Dim RunInfos As New List(Of CRunInfo)
    ''' <summary>
    ''' One instance is created along with the form, so every use of this field shares the same
    ''' object.
    ''' </summary>
    Dim dummyRunInfo As New CRunInfo
    '最後にファイルから読んだ時間
    Dim fileLastUpdate As DateTime
    '読み込むファイル名
    Dim fileName As String = "resultBoard.txt"
    ''' <summary>
    ''' 計測開始時刻
    ''' </summary>
    Dim RaceStartTime As DateTime = Now
    ''' <summary>
    ''' Stays at the Integer default of 0 until some code assigns it.
    ''' </summary>
    Dim RaceLength As Integer

    ''' <summary>
    ''' Field initializers run before this body, so RaceStartTime holds the moment the form object
    ''' was created, and fileLastUpdate holds DateTime.MinValue until it is set. InitializeComponent
    ''' must come first, because the WithEvents control fields stay Nothing until it runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
