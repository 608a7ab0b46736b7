Imports FirmYield3

''' <summary>
''' Each test runs the firm yield calculation through frmReservoirInfo on a small stored reservoir
''' and checks the displayed yield, the failure figures or the exported files against values worked
''' out here.
''' </summary>
<TestFixture>
Public Class FirmYieldTests
    Inherits FormTest

    ''' <summary>Million gallons a day in one cubic foot a second.</summary>
    Public Const Mgd As Double = 0.6463168

    ''' <summary>The largest yield on the search's 0.001 steps that stays below the limit, to two decimals.</summary>
    Public Shared Function Displayed(ByVal limit As Double) As String
        ' Flooring to 0.001 before rounding gives the last step at or below the limit. For
        ' example, 3.2389 floors to 3.238 and then rounds to "3.24".
        Return CStr(Math.Round(Math.Floor(limit * 1000) / 1000, 2))
    End Function

    ''' <summary>
    ''' Button5 runs the calculation. When a check refuses the inputs, txtFirmYield is read back
    ''' empty, which the checks test relies on.
    ''' </summary>
    Private Function Calculate(ByVal info As frmReservoirInfo) As String
        info.Button5.PerformClick()
        Return info.txtFirmYield.Text
    End Function

    <Test>
    Public Sub YieldIsTheInflowPlusTheCapacitySpreadOverTheRecord()
        AddSupplier(1, "A Water")
        AddReservoir("Alpha", 1, 100, 5)
        Dim info As frmReservoirInfo = SingleReservoirTests.OpenInfo("A Water", Messages)
        ' 5 * Mgd alone is 3.231584, and the capacity of 100 spread over Days adds enough that the
        ' hard-coded "3.24" below must also hold.
        Assert.AreEqual(Displayed(5 * Mgd + 100 / Days), Calculate(info))
        Assert.AreEqual("3.24", info.txtFirmYield.Text)
        Assert.AreEqual("Ready", info.ToolStripStatusLabel1.Text)
        Assert.IsFalse(info.Progressbar1.Visible)
        Assert.AreEqual("0", info.txtFailPer.Text)
        CollectionAssert.IsEmpty(Messages)
    End Sub

    <Test>
    Public Sub InterpReadsTheContoursFromTheFirstRow()
        ' Filled from index 0 with count rows, as both analyses fill their bathymetry arrays.
        Dim volume(200), area(200), elevation(200) As Double
        ' Each row is volume, area and elevation, with volume rising through 0, 200, 500 and 900.
        Dim contours(,) As Double = {{0, 0, 100}, {200, 0.05, 110}, {500, 0.1, 120}, {900, 0.15, 130}}
        For row As Integer = 0 To 3
            volume(row) = contours(row, 0)
            area(row) = contours(row, 1)
            elevation(row) = contours(row, 2)
        Next
        ' Below and at the first row, midway between the first two, between two later rows, above the last.
        Dim expected(,) As Double = {{-10, 0, 100}, {0, 0, 100}, {100, 0.025, 105}, {350, 0.075, 115}, {1000, 0.15, 130}}
        For at As Integer = 0 To 4
            ' Results stay at the first row's values at or below volume 0 and at the last row's
            ' values above 900, and are linear in between. Volume 350 is halfway from 200 to 500,
            ' so area is 0.075 and elevation is 115.
            Assert.AreEqual(expected(at, 1), Myfunctions.Interp(volume, area, 4, expected(at, 0)), 0.0000001, "area at " & expected(at, 0))
            Assert.AreEqual(expected(at, 2), Myfunctions.Interp(volume, elevation, 4, expected(at, 0)), 0.0000001, "elevation at " & expected(at, 0))
        Next
    End Sub

    <Test>
    Public Sub AllowedFailureDaysGiveTheFailurePeriodsDurationAndDeficit()
        AddSupplier(1, "A Water")
        AddReservoir("Alpha", 1, 1000, 1)
        Dim info As frmReservoirInfo = SingleReservoirTests.OpenInfo("A Water", Messages)
        info.txtFailureDays.Text = "2000"
        Dim yield As String = Calculate(info)
        ' With 2000 failure days allowed, the capacity of 1000 is spread over Days - 2000 days
        ' rather than Days.
        Dim firm As Double = Math.Floor((Mgd + 1000 / (Days - 2000)) * 1000) / 1000
        Assert.AreEqual(CStr(Math.Round(firm, 2)), yield)
        Dim shortfall As Double = firm - Mgd
        ' The shortfall above the inflow draws down the 1000 of storage until it runs out about
        ' Ceiling(1000 / shortfall) days in. From there to the end of the record is one failure
        ' period.
        Dim firstDay As Integer = CInt(Math.Ceiling(1000 / shortfall)) - 1
        Dim duration As Integer = Days - firstDay
        ' The deficit averages the first failing day's shortfall, net of the storage left, with
        ' the full shortfall on each later day.
        Dim deficit As Double = (shortfall - (1000 - firstDay * shortfall) + (duration - 1) * shortfall) / duration
        Assert.AreEqual("1", info.txtFailPer.Text)
        Assert.AreEqual(CStr(duration), info.txtFailDur.Text)
        Assert.AreEqual(CStr(Math.Round(deficit, 2)), info.txtFailMag.Text)
    End Sub

    <Test>
    Public Sub GroundwaterRaisesTheYieldThroughTheScalingFactors()
        AddSupplier(1, "A Water")
        ' A very large perimeter with groundwater on must lift the yield above 3.24. Zeroing the
        ' three txtPerim contours in frmPerim must bring it back to 3.24.
        AddReservoir("Alpha", 1, 100, 5, perimeter:=1000000, groundwater:=True)
        Dim info As frmReservoirInfo = SingleReservoirTests.OpenInfo("A Water", Messages)
        Dim withGroundwater As Double = CDbl(Calculate(info))
        info.chkHasGroundwater.Checked = False
        Assert.AreEqual("3.24", Calculate(info))
        Assert.Greater(withGroundwater, 3.24)

        info.chkHasGroundwater.Checked = True
        info.TabControl1.SelectedTab = info.tabResInfo
        info.Button7.PerformClick()
        Dim perim As frmPerim = Shown(Of frmPerim)()
        perim.Button1.PerformClick()
        For contour As Integer = 0 To 2
            perim.Controls("txtPerim" & contour).Text = "0"
        Next
        perim.Button2.PerformClick()
        Assert.AreEqual("3.24", Calculate(info))
        CollectionAssert.IsEmpty(Messages)
    End Sub

    <Test>
    Public Sub DemandManagementRaisesTheYield()
        AddSupplier(1, "A Water")
        AddReservoir("Alpha", 1, 100, 5)
        Dim info As frmReservoirInfo = SingleReservoirTests.OpenInfo("A Water", Messages)
        ' Leaving all demand-management boxes blank is accepted and gives 3.24. Setting 90 and 50
        ' for the first level must raise the yield.
        For Each blank As TextBox In {info.txtPctStorage, info.txtPctStorage1, info.txtDemandReduction, info.txtDemandReduction1}
            blank.Text = ""
        Next
        Assert.AreEqual("3.24", Calculate(info))
        info.txtPctStorage.Text = "90"
        info.txtDemandReduction.Text = "50"
        Assert.Greater(CDbl(Calculate(info)), 3.24)
        CollectionAssert.IsEmpty(Messages)
    End Sub

    <Test>
    Public Sub WinterInflowOfReservoir67ReachesTheDailySeries()
        AddSupplier(1, "A Water")
        NumberReservoirsFrom(67)
        ' The stored inflow is 0, so a yield above 0.2 can come only from the tblDillaStQ flow of
        ' 1 that is stored for every day from FirstDay.
        AddReservoir("Alpha", 1, 100, 0)
        Dim data As New FY3DataDataSet
        For day As Integer = 0 To Days - 1
            data.tblDillaStQ.AddtblDillaStQRow(FirstDay.AddDays(day), 1)
        Next
        Call New FY3DataDataSetTableAdapters.tblDillaStQTableAdapter().Update(data.tblDillaStQ)
        Dim info As frmReservoirInfo = SingleReservoirTests.OpenInfo("A Water", Messages)
        info.chkExport.Checked = True
        Dim daily As String = Path.Combine(Folder, "daily.txt")
        Answers.Enqueue(daily)
        Dim yield As Double = CDbl(Calculate(info))
        Assert.Greater(yield, 0.2)
        ' The rerun at the firm yield takes the winter inflow as the search did, so every day delivers it.
        Dim delivered = File.ReadLines(daily).Skip(2).Select(Function(line) CDbl(line.Split(","c)(2))).ToArray()
        Assert.AreEqual(yield, delivered.Min(), 0.005)
    End Sub

    <Test>
    Public Sub ExportsWriteTheSummaryAndTheDailySeries()
        AddSupplier(1, "A Water")
        AddReservoir("Alpha", 1, 100, 5)
        Dim info As frmReservoirInfo = SingleReservoirTests.OpenInfo("A Water", Messages)
        info.txtRelease7.Text = "0.5"
        info.chkSummary.Checked = True
        info.chkExport.Checked = True
        Dim summary As String = Path.Combine(Folder, "summary.txt")
        Dim daily As String = Path.Combine(Folder, "daily.txt")
        ' The summary path is queued before the daily path, in the order the two exports are
        ' expected to ask for them.
        Answers.Enqueue(summary)
        Answers.Enqueue(daily)
        Dim yield As String = Calculate(info)

        Dim lines() As String = File.ReadAllLines(summary)
        Assert.AreEqual("SIMULATION SUMMARY DATA", lines(0))
        CollectionAssert.Contains(lines, "Reservoir Firm Yield (million gallons per day) " & yield)
        ' The July release of 0.5 must appear as "July 0.5", while a month left unset, such as
        ' June, shows 0.
        CollectionAssert.Contains(lines, "July 0.5")
        CollectionAssert.Contains(lines, "June 0")
        lines = File.ReadAllLines(daily)
        ' The file has two header lines and then one line per day, from FirstDay to FirstDay plus
        ' Days - 1.
        Assert.AreEqual(Days + 2, lines.Length)
        Assert.AreEqual("Daily reservoir storage for Alpha", lines(0))
        StringAssert.StartsWith(CStr(FirstDay) & ",", lines(2))
        StringAssert.StartsWith(CStr(FirstDay.AddDays(Days - 1)) & ",", lines(Days + 1))
    End Sub

    <Test>
    Public Sub ChecksShowTheirMessagesAndComputeNothing()
        AddSupplier(1, "A Water")
        AddReservoir("Alpha", 1, 100, 5, days:=0)
        Dim info As frmReservoirInfo = SingleReservoirTests.OpenInfo("A Water", Messages)
        ' Every case starts from accepted values (factor 1, transmissivity 0, both storages 0) and
        ' changes one thing. Each case should therefore give one message, in list order, and an
        ' empty yield. The last case puts the second-level storage of 30 above the first-level 10.
        Dim cases As New List(Of Action) From {
            Sub() info.txtPUF3.Text = "",
            Sub() info.txtPUF3.Text = "x",
            Sub() info.txtPUF3.Text = "2",
            Sub() info.txtTransmissivity.Text = "x",
            Sub() info.txtPctStorage.Text = "150",
            Sub()
                info.txtPctStorage.Text = "10"
                info.txtPctStorage1.Text = "30"
            End Sub}
        For Each change As Action In cases
            info.txtPUF3.Text = "1"
            info.txtTransmissivity.Text = "0"
            info.txtPctStorage.Text = "0"
            info.txtPctStorage1.Text = "0"
            change()
            Assert.AreEqual("", Calculate(info))
        Next
        CollectionAssert.AreEqual({"Please enter a value for all Peak Usage Factors",
            "Non-numeric Peak Usage Factor entered.  Please try again",
            "Peak usage factors must add up to 12",
            "Non-numeric value entered for aquifer Transmissivity.  Please try again.",
            "Please enter a value betwee 0 and 100 for demand management scenario inputs.",
            "plesae enter demand reduction scenario such that second level demand reductions" & vbCrLf &
            "will occur at a lower reservoir storage than first level reductions"}, Messages)
    End Sub
End Class
