Imports FirmYield3

<TestFixture>
Public Class SystemTests
    Inherits FormTest

    ''' <summary>
    ''' Expects Messages to be empty and a supplier named "A Water" to be stored. Continue without a
    ''' choice must give only the supplier prompt first.
    ''' </summary>
    Private Function OpenSystem() As frmSeriesAnalysis
        Dim menu As frmSelectAnalysis = Global.FirmYield3.My.MyProject.Forms.frmSelectAnalysis
        menu.Show()
        menu.Button2.PerformClick()
        Dim choose As frmSelectSupplier = Shown(Of frmSelectSupplier)()
        choose.Button3.PerformClick()
        CollectionAssert.AreEqual({"Please choose a water supplier"}, Messages)
        Messages.Clear()
        choose.ComboBox1.SelectedItem = "A Water"
        choose.Button3.PerformClick()
        Return Shown(Of frmSeriesAnalysis)()
    End Function

    ''' <summary>The system screen of A Water, whose reservoirs have these names and no daily record.</summary>
    Private Function OpenSystemOf(ParamArray names() As String) As frmSeriesAnalysis
        AddSupplier(1, "A Water")
        For Each name As String In names
            AddReservoir(name, 1, 100, 1, days:=0)
        Next
        Return OpenSystem()
    End Function

    ''' <summary>Fills row n: its reservoir, its connection and its feeders, adding the row first when it is new.</summary>
    Private Shared Sub EnterRow(ByVal form As frmSeriesAnalysis, ByVal n As Integer, ByVal reservoir As String, ByVal connection As String,
                                ParamArray feeders() As String)
        ' A row is added only when n is beyond the current row count. Controls are named with the
        ' row number at the end, so the first feeder of row 2 is cboFeeder12 and the third feeder
        ' of row 3 is cboFeeder33.
        If n > CInt(form.txtResCount.Text) Then form.btnAddRes.PerformClick()
        CType(form.Controls("cboResName" & n), ComboBox).SelectedItem = reservoir
        CType(form.Controls("lstHowConnected" & n), ListBox).SelectedItem = connection
        For i As Integer = 0 To feeders.Length - 1
            CType(form.Controls("cboFeeder" & (i + 1) & n), ComboBox).SelectedItem = feeders(i)
        Next
    End Sub

    Private Shared Function Estimate(ByVal form As frmSeriesAnalysis) As String
        ' When a check fails, a message box is recorded in Messages and txtSysFY is left as it
        ' was.
        form.btnSeriesFYE.PerformClick()
        Return form.txtSysFY.Text
    End Function

    ''' <summary>
    ''' Up feeds Down by gravity and Down is the terminal reservoir. Both have the full Days of
    ''' flows 2 and 3, with capacities 100 and 200.
    ''' </summary>
    Private Function UpAndDown() As frmSeriesAnalysis
        AddSupplier(1, "A Water")
        AddReservoir("Up", 1, 100, 2)
        AddReservoir("Down", 1, 200, 3)
        Dim form As frmSeriesAnalysis = OpenSystem()
        EnterRow(form, 1, "Up", "By Gravity")
        EnterRow(form, 2, "Down", "Terminal Reservoir", "Up")
        Return form
    End Function

    <Test>
    Public Sub GravityFeederPassesItsYieldToTheTerminalReservoir()
        ' Must run before any reservoir is stored, so Up gets ID 101 and Down 102, and the system
        ' screen is tried with IDs that do not start at 1.
        NumberReservoirsFrom(101)
        Dim form As frmSeriesAnalysis = UpAndDown()
        CollectionAssert.AreEqual({"Up", "Down", "None"}, form.cboResName1.Items)
        form.chkExport.Checked = True
        form.chkSummary.Checked = True
        Dim daily As String = Path.Combine(Folder, "daily.txt")
        Dim summary As String = Path.Combine(Folder, "summary.txt")
        ' With both export boxes checked the estimate opens two file dialogs: first the daily
        ' file, then the summary.
        Answers.Enqueue(daily)
        Answers.Enqueue(summary)

        ' Up's part is its flow term plus its capacity spread over Days, cut to three decimals by
        ' flooring its thousandfold value. Down's expected estimate adds its own flow term and 200
        ' / Days.
        Dim up As Double = Math.Floor((2 * FirmYieldTests.Mgd + 100 / Days) * 1000) / 1000
        Assert.AreEqual(FirmYieldTests.Displayed(3 * FirmYieldTests.Mgd + up + 200 / Days), Estimate(form))
        ' The screen rounds to two decimals, while the summary file keeps three (3.249).
        Assert.AreEqual("3.25", form.txtSysFY.Text)
        CollectionAssert.IsEmpty(Messages)

        Dim lines() As String = File.ReadAllLines(daily)
        Assert.AreEqual(Days + 1, lines.Length)
        StringAssert.EndsWith(", System yield (Mgal)", lines(0))
        StringAssert.StartsWith(CStr(FirstDay) & ", ", lines(1))
        lines = File.ReadAllLines(summary)
        ' Each row of the system is written as reservoir, the reservoir it feeds, connection and a
        ' trailing 0. The terminal row names None.
        CollectionAssert.Contains(lines, "System Firm Yield (million gallons per day), 3.249")
        CollectionAssert.Contains(lines, "Up,Down,By Gravity,0")
        CollectionAssert.Contains(lines, "Down,Terminal Reservoir,None,0")
    End Sub

    <Test>
    Public Sub EditedFactorsAndReleasesChangeTheYield()
        Dim form As frmSeriesAnalysis = UpAndDown()
        ' The first Continue is refused because eleven factors of 1 plus 3 make 14. Zeroing the
        ' factors of months 1 and 2 gives 9 × 1 + 3 = 12, which is accepted.
        Dialogs.Enqueue(Sub(factors)
                            Assert.AreEqual("Down", factors.Controls("lblRes2").Text)
                            Assert.AreEqual("1", factors.Controls("txtPUF7_2").Text)
                            factors.Controls("txtPUF7_2").Text = "3"
                            CType(factors.Controls("btnContinue"), Button).PerformClick()
                            factors.Controls("txtPUF1_2").Text = "0"
                            factors.Controls("txtPUF2_2").Text = "0"
                            CType(factors.Controls("btnContinue"), Button).PerformClick()
                        End Sub)
        form.btnEditPUF.PerformClick()
        CollectionAssert.AreEqual({"Peak usage factors must add up to 12 for each reservoir.  Please try again."}, Messages)
        Dim factored As Double = CDbl(Estimate(form))
        Assert.Less(factored, 3.25)

        ' "x" is refused with a message, and the release of 1 is accepted on the second Continue.
        ' That message follows the factor message in Messages.
        Dialogs.Enqueue(Sub(releases)
                            releases.Controls("txtRR3_2").Text = "x"
                            CType(releases.Controls("btnContinue"), Button).PerformClick()
                            releases.Controls("txtRR3_2").Text = "1"
                            CType(releases.Controls("btnContinue"), Button).PerformClick()
                        End Sub)
        form.btnReleases.PerformClick()
        Assert.Less(CDbl(Estimate(form)), factored)
        Assert.AreEqual(2, Messages.Count)
        Assert.AreEqual("Non-numeric release entered.  Please try again", Messages(1))
    End Sub

    <Test>
    Public Sub FactorAndReleaseScreensAreBuiltAgainForChangedRows()
        Dim form As frmSeriesAnalysis = OpenSystemOf("Up", "Down", "Mid")
        EnterRow(form, 1, "Up", "By Gravity")
        EnterRow(form, 2, "Down", "Terminal Reservoir", "Up")
        Dim lastNames As New List(Of String)
        ' Each call queues one action and clicks the factor button, then the release button. Each
        ' action records the label of the last row, then continues.
        Dim open = Sub()
                       For Each button As Button In {form.btnEditPUF, form.btnReleases}
                           Dialogs.Enqueue(Sub(dialog)
                                               lastNames.Add(dialog.Controls("lblRes" & form.txtResCount.Text).Text)
                                               CType(dialog.Controls("btnContinue"), Button).PerformClick()
                                           End Sub)
                           button.PerformClick()
                       Next
                   End Sub
        open()
        EnterRow(form, 2, "Mid", "Terminal Reservoir", "Up")
        open()
        EnterRow(form, 2, "Mid", "By Gravity", "Up")
        EnterRow(form, 3, "Down", "Terminal Reservoir", "Mid")
        open()
        ' Pairs of names follow the last row: Down with two rows, Mid after row 2 is replaced,
        ' Down again once a third row is added. This shows both screens are rebuilt for changed
        ' rows rather than reused.
        CollectionAssert.AreEqual({"Down", "Down", "Mid", "Mid", "Down", "Down"}, lastNames)
        CollectionAssert.IsEmpty(Messages)
        ' An empty queue shows that each of the six clicks opened a modal screen.
        CollectionAssert.IsEmpty(Dialogs)
    End Sub

    <Test>
    Public Sub RowsAreAddedRemovedAndCleared()
        Dim form As frmSeriesAnalysis = UpAndDown()
        form.btnAddRes.PerformClick()
        Assert.AreEqual("3", form.txtResCount.Text)
        ' Adding row 3 also creates the row's third feeder box.
        Assert.IsNotNull(form.Controls("cboFeeder33"))
        form.btnRemove.PerformClick()
        Assert.AreEqual("2", form.txtResCount.Text)
        Assert.IsNull(form.Controls("cboResName3"))
        ' Clearing leaves a single empty row showing None.
        form.btnClear.PerformClick()
        Assert.AreEqual("1", form.txtResCount.Text)
        Assert.IsNull(form.Controls("cboResName2"))
        Assert.AreEqual("None", form.cboResName1.Text)
        form.btnReturn.PerformClick()
        Assert.IsTrue(form.IsDisposed)
        Assert.IsTrue(Shown(Of frmSelectAnalysis)().Visible)
    End Sub

    <Test>
    Public Sub SystemChecksShowTheirMessages()
        ' Each Estimate call must add exactly one message, in the listed order. The entries are
        ' made just far enough to pass each earlier check and fail the next one.
        Dim form As frmSeriesAnalysis = OpenSystemOf("A", "B", "C")
        Estimate(form)
        EnterRow(form, 1, "A", "By Pump")
        form.txtPctStorage.Text = ""
        form.txtPctStorage1.Text = "x"
        Estimate(form)
        form.txtPctStorage1.Text = "0"
        form.txtPumpCap1.Text = "x"
        Estimate(form)
        form.txtPumpCap1.Text = "700"
        EnterRow(form, 2, "A", "Terminal Reservoir", "A")
        Estimate(form)
        EnterRow(form, 2, "B", "By Gravity", "A")
        Estimate(form)
        ' Row 2 now names C as a feeder, but C is only entered at row 3, which gives the last
        ' message.
        EnterRow(form, 2, "B", "By Gravity", "C")
        EnterRow(form, 3, "C", "Terminal Reservoir", "A", "B")
        Estimate(form)
        CollectionAssert.AreEqual({"Please select a reservoir name for each system entry",
            "Non-numeric value entered for demand reduction strategy.  Please try again",
            "Non-numeric pump capacity entered.  Please try again.",
            "A is listed twice in this system.  Please remove one instance of this reservoir to continue",
            "No terminal reservoir is specified.  Please try again.",
            "C must be entered into the system before it is listed as a feeder reservoir.  Please check entries and try again."}, Messages)
        ' None of the failed checks leaves an estimate on the screen.
        Assert.AreEqual("", form.txtSysFY.Text)
    End Sub
    <Test>
    Public Sub OneReservoirSystemMatchesTheSingleReservoirAnalysis()
        AddSupplier(1, "A Water")
        ' Groundwater and a large perimeter make both analyses take the groundwater path.
        AddReservoir("Alpha", 1, 100, 5, perimeter:=50000, groundwater:=True)
        Dim info As frmReservoirInfo = SingleReservoirTests.OpenInfo("A Water", Messages)
        info.chkExport.Checked = True
        Dim alone As String = Path.Combine(Folder, "alone.txt")
        Answers.Enqueue(alone)
        ' Button5 runs the single analysis and exports to alone.txt; Button6 then leaves the info
        ' screen.
        info.Button5.PerformClick()
        info.Button6.PerformClick()

        Dim form As frmSeriesAnalysis = OpenSystem()
        EnterRow(form, 1, "Alpha", "Terminal Reservoir")
        form.chkExport.Checked = True
        Dim system As String = Path.Combine(Folder, "system.txt")
        Answers.Enqueue(system)
        ' Any unexpected messages are joined into the failure text.
        Assert.AreEqual(info.txtFirmYield.Text, Estimate(form), String.Join("|", Messages))
        ' Reads the second column of each line after the header lines: the single export has two
        ' of them, the system export one. The storage of both files is compared day by day.
        Dim storage = Function(name As String, skip As Integer) File.ReadLines(name).Skip(skip).Select(Function(line) CDbl(line.Split(","c)(1))).ToArray()
        Assert.AreEqual(storage(alone, 2), storage(system, 1))
    End Sub

    <Test>
    Public Sub ReleasesOfAOneReservoirSystemAreKept()
        AddSupplier(1, "A Water")
        AddReservoir("Alpha", 1, 100, 5)
        Dim form As frmSeriesAnalysis = OpenSystem()
        EnterRow(form, 1, "Alpha", "Terminal Reservoir")
        ' Sets a release of 0.5 for month 7 of row 1. The estimate must show it was kept when only
        ' one reservoir forms the system.
        Dialogs.Enqueue(Sub(releases)
                            releases.Controls("txtRR7_1").Text = "0.5"
                            CType(releases.Controls("btnContinue"), Button).PerformClick()
                        End Sub)
        form.btnReleases.PerformClick()
        Assert.AreEqual("3.19", Estimate(form))
        CollectionAssert.IsEmpty(Messages)
    End Sub
End Class
