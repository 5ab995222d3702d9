Imports System.Globalization
Imports OrbitGen_Sample

' Drives frmMain with its own buttons against the stand-in controller, each test in its own empty
' working folder, where the stand-in keeps the controller's memory in RC0.txt.
<TestFixture(), Apartment(Threading.ApartmentState.STA)>
Public Class FrmMainTests

    Private m_oldDirectory As String
    Private m_workDirectory As String
    Private m_form As frmMain

    <SetUp()>
    Public Sub SetUp()
        m_oldDirectory = Environment.CurrentDirectory
        m_workDirectory = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(m_workDirectory)
        Environment.CurrentDirectory = m_workDirectory
        m_form = New frmMain
        m_form.Show()
    End Sub

    ''' <summary>
    ''' The form is disposed first, then the old directory is restored so the folder being deleted
    ''' is no longer the process's current directory; the recursive delete also removes RC0.txt.
    ''' </summary>
    <TearDown()>
    Public Sub TearDown()
        m_form.Dispose()
        Environment.CurrentDirectory = m_oldDirectory
        Directory.Delete(m_workDirectory, True)
    End Sub

    ' Clicks the button, answering its prompts with the given buttons, and gives the prompts' text.
    Private Function Click(ByVal button As Button, ByVal ParamArray answers() As String) As List(Of String)
        ' PerformClick runs the handler synchronously, and each MsgBox it opens runs a modal loop
        ' on this thread, so the answerer's timer can tick inside it; Texts is read before the
        ' Using block disposes the timer.
        Using answerer As New MsgBoxAnswerer(answers)
            button.PerformClick()
            Return answerer.Texts
        End Using
    End Function

    Private Sub Connect()
        m_form.cmbParameter.Text = "eth:127.0.0.1"
        ' A successful connect opens no prompt, so any message box text here fails the assertion.
        Assert.That(Click(m_form.btnConnect), [Is].Empty)
    End Sub

    ' Teaches P10..P14 (positions), P20..P24 (areas) and F30..F34 (J7), then connects.
    Private Sub TeachAndConnect()
        Dim taught As New List(Of String)
        For k As Integer = 0 To 4
            ' For k = 2 this gives P12=120,220,320,2,4,6,7.
            taught.Add($"P{10 + k}={100 + 10 * k},{200 + 10 * k},{300 + 10 * k},{k},{2 * k},{3 * k},{5 + k}")
            ' For k = 2 this gives P22=6,7,8,45,3,4,0.
            taught.Add($"P{20 + k}={4 + k},{5 + k},{6 + k},45,{1 + k},{2 + k},0")
            ' For k = 2 this gives F32=20.5.
            taught.Add($"F{30 + k}={10 * k}.5")
        Next
        File.WriteAllLines("RC0.txt", taught)
        Connect()
    End Sub

    ''' <summary>
    ''' Asks for five positions from P10, areas from P20, J7 values from F30, tool 2 and IO 24, so
    ''' the read covers exactly the values TeachAndConnect wrote.
    ''' </summary>
    Private Function Read(ByVal ParamArray answers() As String) As List(Of String)
        m_form.txtPositionCount.Text = "5"
        m_form.txtRobotPosNo.Text = "10"
        m_form.chkAreaDataNo.Checked = True
        m_form.txtAreaDataNo.Text = "20"
        m_form.chkJ7PosNo.Checked = True
        m_form.txtJ7PosNo.Text = "30"
        m_form.txtToolNo.Text = "2"
        m_form.txtIONo.Text = "24"
        Return Click(m_form.btnVariableRead, answers)
    End Function

    Private Sub ReadAndCorrect()
        TeachAndConnect()
        Read("OK")
        Assert.That(Click(m_form.btnOrbitCorrection), [Is].Empty)
        ' These are the first write targets: positions, move parameters, J7, area positions, area
        ' data and area J7.
        m_form.txtRobotPosNoW.Text = "100"
        m_form.txtMoveParam.Text = "200"
        m_form.txtJ7PosNoW.Text = "300"
        m_form.txtAreaPosNoW.Text = "400"
        m_form.txtAreaDataNoW.Text = "500"
        m_form.txtJ7AreaNo.Text = "600"
    End Sub

    Private Shared Function Cells(ByVal row As DataGridViewRow) As String()
        ' Each cell value becomes a string so rows can be compared with the string arrays the
        ' tests build.
        Return row.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)).ToArray()
    End Function

    Private Shared Function Memory(ByVal lines As String()) As Dictionary(Of String, String)
        ' Maps each RC0.txt line's name to its value at the first "="; a repeated name makes
        ' ToDictionary throw.
        Return lines.ToDictionary(Function(l) l.Split("="c)(0), Function(l) l.Split("="c)(1))
    End Function

    Private Shared Function Numbers(ByVal ParamArray values() As Single) As String
        ' Invariant culture keeps "." as the decimal separator, so Numbers(1.5, 3) gives "1.5,3".
        Return String.Join(",", values.Select(Function(v) v.ToString(CultureInfo.InvariantCulture)))
    End Function

    <Test()>
    Public Sub Start_OpensFrmMainAsMainWindow()
        Dim mainWindow As frmMain = Nothing
        Dim ticks As Integer = 0
        ' The timer polls every 100 ms for a visible frmMain other than the fixture's own and
        ' closes it, which ends the entry point's message loop. After 100 ticks, about ten
        ' seconds, Application.Exit ends the loop instead, so a missing window fails the assertion
        ' rather than hanging the test.
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    ticks += 1
                    mainWindow = Application.OpenForms.OfType(Of frmMain)().FirstOrDefault(Function(f) f IsNot m_form AndAlso f.Visible)
                    If mainWindow IsNot Nothing Then
                        closer.Stop()
                        mainWindow.Close()
                    ElseIf ticks > 100 Then
                        Application.Exit()
                    End If
                End Sub
            closer.Start()
            ' Invoke blocks until the program's message loop returns, while the timer keeps
            ' ticking inside it.
            GetType(frmMain).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        End Using
        Assert.That(mainWindow, [Is].Not.Null)
    End Sub

    <Test()>
    Public Sub ConnectThenDisconnect()
        Connect()
        ' On Booleans And evaluates both sides, so both controls must be enabled.
        Assert.That(m_form.tabOrbit.Enabled And m_form.btnDisconnect.Enabled, [Is].True)
        Assert.That(m_form.btnConnect.Enabled, [Is].False)

        Assert.That(Click(m_form.btnDisconnect), [Is].Empty)
        Assert.That(m_form.tabOrbit.Enabled Or m_form.btnDisconnect.Enabled, [Is].False)
        Assert.That(m_form.btnConnect.Enabled, [Is].True)
        Assert.That(m_form.CaoCtrl, [Is].Null)
    End Sub

    <Test()>
    Public Sub Connect_EmptyParameter_FailsAndProgramGoesOn()
        m_form.cmbParameter.Text = ""
        Dim prompts As List(Of String) = Click(m_form.btnConnect)
        ' A failed connect opens a single prompt and leaves the form disconnected; the later
        ' Connect shows it can still connect.
        Assert.That(prompts, [Is].EqualTo({"RobotController Connect Failure." & vbCrLf & "Invalid connection parameter ''."}))
        Assert.That(m_form.tabOrbit.Enabled, [Is].False)
        Assert.That(m_form.btnConnect.Enabled, [Is].True)

        Connect()
        Assert.That(m_form.tabOrbit.Enabled, [Is].True)
    End Sub

    <Test()>
    Public Sub VariableRead_FillsGridFromController()
        TeachAndConnect()
        Dim prompts As List(Of String) = Read("OK")
        Assert.That(prompts, [Is].EqualTo({"Variable Read OK?" & vbCrLf & vbCrLf & "Position : P[10] ~ P[14]" & vbCrLf & "Area : P[20] ~ P[24]" & vbCrLf & "J7 : F[30] ~ F[34]"}))
        Assert.That(m_form.dgvOriginal.Rows.Count, [Is].EqualTo(5))
        For k As Integer = 0 To 4
            ' Only the first and last rows have edge set. For k = 2 the row is
            ' 3,120,220,320,2,4,6,7,True,100,0,20.5,0,2,6,7,8,45,3,4,24.
            Dim edge As Boolean = (k = 0 Or k = 4)
            Assert.That(Cells(m_form.dgvOriginal.Rows(k)), [Is].EqualTo(New String() {
                k + 1, 100 + 10 * k, 200 + 10 * k, 300 + 10 * k, k, 2 * k, 3 * k, 5 + k,
                Not edge, 100, If(edge, 1, 0), CSng(10 * k + 0.5), 0, 2,
                4 + k, 5 + k, 6 + k, 45, 1 + k, 2 + k, 24}))
        Next
        Assert.That(m_form.btnOrbitCorrection.Enabled, [Is].True)

        ' Cancelling the confirmation must leave the grid alone, so column 13 keeps tool 2 instead
        ' of 7.
        m_form.txtToolNo.Text = "7"
        Assert.That(Click(m_form.btnVariableRead, "Cancel"), Has.Count.EqualTo(1))
        Assert.That(m_form.dgvOriginal.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(13).Value)), [Is].All.EqualTo("2"))
    End Sub

    <Test()>
    Public Sub VariableRead_BadInput_ReadsNothing()
        TeachAndConnect()
        ' Three positions is rejected with one prompt and nothing is read.
        m_form.txtPositionCount.Text = "3"
        Assert.That(Click(m_form.btnVariableRead), [Is].EqualTo({"RobotPositionCount Error"}))
        Assert.That(m_form.dgvOriginal.Rows.Count, [Is].EqualTo(0))

        Read("OK")
        ' After a good read, a non-numeric start number gives one prompt quoting the text and
        ' empties the grid, while the correction button stays enabled.
        m_form.txtRobotPosNo.Text = "ten"
        Dim prompts As List(Of String) = Click(m_form.btnVariableRead)
        Assert.That(prompts, Has.Count.EqualTo(1))
        Assert.That(prompts(0), Does.Contain("""ten"""))
        Assert.That(m_form.dgvOriginal.Rows.Count, [Is].EqualTo(0))
        Assert.That(m_form.btnOrbitCorrection.Enabled, [Is].True)
    End Sub

    <Test()>
    Public Sub OrbitCorrection_ShowsControllerPath()
        ReadAndCorrect()
        ' Five points give nine rows because a midpoint goes between each pair. For i = 3, the
        ' midpoint of P11 and P12, the row is 4,115,215,315,1.5,3,4.5,6,100,0,15.5,0,2.
        Assert.That(m_form.dgvPosOrbit.Rows.Count, [Is].EqualTo(9))
        For i As Integer = 0 To 8
            ' Odd rows are midpoints; FIG, speed rate, path mode and tool come from the point before.
            Assert.That(Cells(m_form.dgvPosOrbit.Rows(i)), [Is].EqualTo(New String() {
                i + 1, 100 + 5 * i, 200 + 5 * i, 300 + 5 * i, Format(i / 2, "0.###"), i, Format(1.5 * i, "0.###"),
                5 + i \ 2, 100, If(i <= 1 Or i = 8, 1, 0), CSng(5 * i + 0.5), 0, 2}))
        Next
        Assert.That(m_form.txtPositionCountW.Text, [Is].EqualTo("9"))

        ' Only the three inner points become area rows, paired with P21..P23. For k = 1 the row is
        ' 1,110,210,310,1,2,3,6,10.5,0,5,6,7,45,2,3,24.
        Assert.That(m_form.dgvAreaOrbit.Rows.Count, [Is].EqualTo(3))
        For k As Integer = 1 To 3
            Assert.That(Cells(m_form.dgvAreaOrbit.Rows(k - 1)), [Is].EqualTo(New String() {
                k, 100 + 10 * k, 200 + 10 * k, 300 + 10 * k, k, 2 * k, 3 * k, 5 + k, CSng(10 * k + 0.5), 0,
                4 + k, 5 + k, 6 + k, 45, 1 + k, 2 + k, 24}))
        Next
        Assert.That(m_form.txtTriggerCount.Text, [Is].EqualTo("3"))
        Assert.That(m_form.chkJ7PosNoW.Checked, [Is].True)
        Assert.That(m_form.chkJ8PosNoW.Checked, [Is].False)
        Assert.That(m_form.tabOrbit.SelectedTab, [Is].SameAs(m_form.tabOrbitCorrection))
    End Sub

    <Test()>
    Public Sub OrbitCorrection_NonNumericExtSpeed_ClearsPath()
        ReadAndCorrect()
        ' Moves off the correction tab before the failing run.
        m_form.tabOrbit.SelectedIndex = 0
        m_form.txtExtSpeed.Text = "fast"
        Dim prompts As List(Of String) = Click(m_form.btnOrbitCorrection)
        Assert.That(prompts, Has.Count.EqualTo(1))
        Assert.That(prompts(0), Does.Contain("""fast"""))
        Assert.That(m_form.dgvPosOrbit.Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test()>
    Public Sub VariableWrite_WritesPathToController()
        ReadAndCorrect()
        Dim before As String() = File.ReadAllLines("RC0.txt")
        ' Cancel at the write prompt must leave RC0.txt byte for byte as it was.
        Assert.That(Click(m_form.btnVariableWrite, "Cancel"), Has.Count.EqualTo(1))
        Assert.That(File.ReadAllLines("RC0.txt"), [Is].EqualTo(before))

        Dim prompts As List(Of String) = Click(m_form.btnVariableWrite, "OK")
        Assert.That(prompts, [Is].EqualTo({"Variable Write OK?" & vbCrLf & vbCrLf &
            "Position : P[100] ~ P[108]" & vbCrLf & "MoveParam : P[200] ~ P[208]" & vbCrLf & "J7 : F[300] ~ F[308]" & vbCrLf & vbCrLf &
            "Area : P[400] ~ P[402]" & vbCrLf & "AreaData : P[500] ~ P[502]" & vbCrLf & "AreaJ7 : F[600] ~ F[602]",
            "Variable Write Complete!"}))

        ' The expected memory starts from the file before writing, so EquivalentTo also checks
        ' that P10..P24 and F30..F34 are untouched and nothing extra is added. For i = 3,
        ' P103=115,215,315,1.5,3,4.5,6, P203=100,0,2,0,0,0,0 and F303=15.5. For k = 2,
        ' P401=120,220,320,2,4,6,7, P501=6,7,8,45,24,0,0 and F601=3.
        Dim expected As Dictionary(Of String, String) = Memory(before)
        For i As Integer = 0 To 8
            expected("P" & 100 + i) = Numbers(100 + 5 * i, 200 + 5 * i, 300 + 5 * i, i / 2, i, 1.5 * i, 5 + i \ 2)
            expected("P" & 200 + i) = Numbers(100, If(i <= 1 Or i = 8, 1, 0), 2, 0, 0, 0, 0)
            expected("F" & 300 + i) = Numbers(5 * i + 0.5)
        Next
        For k As Integer = 1 To 3
            expected("P" & 399 + k) = Numbers(100 + 10 * k, 200 + 10 * k, 300 + 10 * k, k, 2 * k, 3 * k, 5 + k)
            expected("P" & 499 + k) = Numbers(4 + k, 5 + k, 6 + k, 45, 24, 0, 0)
            ' F300..F302 keep the path's J7; the area's J7 and then its size go to F600..F602.
            expected("F" & 599 + k) = Numbers(1 + k)
        Next
        Assert.That(Memory(File.ReadAllLines("RC0.txt")), [Is].EquivalentTo(expected))
    End Sub

    <Test()>
    Public Sub VariableWrite_NonNumericMoveParamNo_WritesNothing()
        ReadAndCorrect()
        Dim before As String() = File.ReadAllLines("RC0.txt")
        ' A non-numeric move parameter number gives one prompt quoting it, and the file stays
        ' unchanged.
        m_form.txtMoveParam.Text = "two"
        Dim prompts As List(Of String) = Click(m_form.btnVariableWrite)
        Assert.That(prompts, Has.Count.EqualTo(1))
        Assert.That(prompts(0), Does.Contain("""two"""))
        Assert.That(File.ReadAllLines("RC0.txt"), [Is].EqualTo(before))
    End Sub
End Class
