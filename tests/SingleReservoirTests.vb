Imports FirmYield3

<TestFixture>
Public Class SingleReservoirTests
    Inherits FormTest

    ''' <summary>From the main menu, through the single analysis screen, to the reservoir's info screen.</summary>
    Friend Shared Function OpenInfo(ByVal supplier As String, ByVal messages As List(Of String)) As frmReservoirInfo
        ' Clicking Continue with no supplier must first give exactly the supplier prompt; then the
        ' supplier is chosen and the info screen opened. The list is passed in because this shared
        ' method cannot reach the instance field, and SystemTests calls it too. The list must be
        ' empty on entry, since the whole list is compared.
        Dim menu As frmSelectAnalysis = Global.FirmYield3.My.MyProject.Forms.frmSelectAnalysis
        menu.Show()
        menu.Button1.PerformClick()
        Dim choose As frmSingleAnalysis = Shown(Of frmSingleAnalysis)()
        choose.Button3.PerformClick()
        CollectionAssert.AreEqual({"Please choose a public water supplier"}, messages)
        messages.Clear()
        choose.cboSupplier.SelectedItem = supplier
        choose.Button3.PerformClick()
        Assert.IsFalse(choose.Visible)
        Return Shown(Of frmReservoirInfo)()
    End Function

    <Test>
    Public Sub ContinueNeedsAReservoir()
        Dim menu As frmSelectAnalysis = Global.FirmYield3.My.MyProject.Forms.frmSelectAnalysis
        menu.Show()
        menu.Button1.PerformClick()
        Dim choose As frmSingleAnalysis = Shown(Of frmSingleAnalysis)()
        ' A supplier text that matches no item, with no reservoirs stored at all, yields the
        ' reservoir prompt instead of the supplier prompt. The screen stays visible and no info
        ' screen opens.
        choose.cboSupplier.Text = "Nobody"
        choose.Button3.PerformClick()
        CollectionAssert.AreEqual({"Please choose a reservoir"}, Messages)
        Assert.IsTrue(choose.Visible)
        CollectionAssert.IsEmpty(Application.OpenForms.OfType(Of frmReservoirInfo)())
    End Sub

    <Test>
    Public Sub ChoosingAReservoirShowsItsDataSupplierMonthsAndTables()
        AddSupplier(1, "A Water", "Amherst")
        AddSupplier(2, "B Water")
        ' Each supplier has a single reservoir with its own day count, so the row counts below
        ' show that only the chosen reservoir's rows are loaded.
        AddReservoir("Alpha", 1, 100, 1, days:=20)
        AddReservoir("Beta", 2, 300, 1, days:=30)
        Dim info As frmReservoirInfo = OpenInfo("A Water", Messages)

        Assert.AreEqual("Alpha", info.txtResName.Text)
        ' Capacity and drainage area are shown with two decimals and the use factor with four,
        ' while release and other withdrawal show plain "0".
        Assert.AreEqual("100.00", info.txtCapacity.Text)
        Assert.AreEqual("10.00", info.txtDA.Text)
        Assert.AreEqual("A Water", info.txtSupplierName.Text)
        Assert.AreEqual("Amherst", info.TownTextBox.Text)
        Assert.AreEqual("1.0000", info.txtPUF12.Text)
        Assert.AreEqual("0", info.txtRelease12.Text)
        Assert.AreEqual("0", info.txtOtherwd12.Text)
        info.TabControl1.SelectedTab = info.tabSimOptions
        ' Selecting another tab hides the pages that are not selected.
        Assert.IsFalse(info.tabWaterUse.Visible Or info.tabResInfo.Visible)
        info.TabControl1.SelectedTab = info.tabResInfo

        info.Button1.PerformClick()
        ' Alpha has 3 contours and 20 days; Beta's 30 days must not appear in the climate or
        ' streamflow screens.
        Assert.AreEqual(3, Shown(Of frmBathymetry)().FY3DataDataSet.tblBathyHpsoInterp.Rows.Count)
        info.Button2.PerformClick()
        Assert.AreEqual(20, Shown(Of frmClimate)().FY3DataDataSet.tblDailyClimate.Rows.Count)
        info.Button3.PerformClick()
        Assert.AreEqual(20, Shown(Of frmStreamflow)().FY3DataDataSet.tblDailyStreamflow.Rows.Count)

        ' Button6 disposes the info screen and brings the choice screen back. Changing the
        ' supplier there refills the reservoir list.
        info.Button6.PerformClick()
        Assert.IsTrue(info.IsDisposed)
        Dim choose As frmSingleAnalysis = Shown(Of frmSingleAnalysis)()
        choose.cboSupplier.SelectedItem = "B Water"
        Assert.AreEqual(1, choose.cboReservoir.Items.Count)
        Assert.AreEqual("Beta", choose.cboReservoir.Text)
        ' Button2 leaves the choice screen for the main menu.
        choose.Button2.PerformClick()
        Assert.IsTrue(Shown(Of frmSelectAnalysis)().Visible)
    End Sub

    <Test>
    Public Sub EditRestoreGroundwaterAndReliabilityFollowTheirRules()
        AddSupplier(1, "A Water")
        ' days:=0 because none of these checks needs daily rows. groundwater:=True stores
        ' transmissivity 100, aquifer width 50 and storage coefficient 0.2.
        AddReservoir("Alpha", 1, 100, 1, groundwater:=True, days:=0)
        Dim info As frmReservoirInfo = OpenInfo("A Water", Messages)
        Assert.AreEqual("100", info.txtTransmissivity.Text)
        Assert.IsTrue(info.txtTransmissivity.Enabled)

        info.TabControl1.SelectedTab = info.tabWaterUse
        ' Each group lists the edit button, the restore button, the prefix of the monthly boxes
        ' and the value restore must bring back. The month-7 box is used; typing 2.5 after Edit
        ' must be undone by Restore, which also makes the box read-only again.
        For Each group In {({"btnEditPUF", "btnRestorPUFs", "txtPUF", "1"}), ({"btnEditRelease", "btnRestoreRelease", "txtRelease", "0"}),
                           ({"btnEditWd", "btnRestoreWD", "txtOtherwd", "0"})}
            Dim box As TextBox = CType(info.Controls.Find(group(2) & "7", True)(0), TextBox)
            Assert.IsTrue(box.ReadOnly)
            CType(info.Controls.Find(group(0), True)(0), Button).PerformClick()
            Assert.IsFalse(box.ReadOnly)
            box.Text = "2.5"
            CType(info.Controls.Find(group(1), True)(0), Button).PerformClick()
            Assert.AreEqual(group(3), box.Text)
            Assert.IsTrue(box.ReadOnly)
        Next

        ' Unchecking zeroes and disables the aquifer fields. Checking again brings back the stored
        ' 100 and 50, not the zeros.
        info.chkHasGroundwater.Checked = False
        Assert.AreEqual("0", info.txtTransmissivity.Text)
        Assert.AreEqual("0", info.txtAquiferWidth.Text)
        Assert.IsFalse(info.txtStorageCoef.Enabled)
        info.chkHasGroundwater.Checked = True
        Assert.AreEqual("100", info.txtTransmissivity.Text)
        Assert.AreEqual("50", info.txtAquiferWidth.Text)
        Assert.IsTrue(info.txtStorageCoef.Enabled)

        ' Typing the failure days updates the reliability label by itself, with no button click
        ' and no message.
        info.txtFailureDays.Text = "160"
        StringAssert.StartsWith("99.00", info.lblReliability.Text)
        CollectionAssert.IsEmpty(Messages)
    End Sub

    <Test>
    Public Sub ExportsWriteTheHeaderAndALinePerDayOrContour()
        AddSupplier(1, "A Water")
        ' Alpha has the full Days of flow 2.5 and area 0.2; Short has only 5 days of flow 1.5.
        AddReservoir("Alpha", 1, 100, 2.5, area:=0.2)
        AddReservoir("Short", 1, 100, 1.5, days:=5)
        Dim info As frmReservoirInfo = OpenInfo("A Water", Messages)
        Dim flow As String = Path.Combine(Folder, "flow.txt")
        Dim climate As String = Path.Combine(Folder, "climate.txt")
        Dim bathy As String = Path.Combine(Folder, "bathy.txt")
        ' Each export opens one file dialog, so one path is queued before each click.
        Answers.Enqueue(flow)
        info.btnExportQ.PerformClick()
        Answers.Enqueue(climate)
        info.btnExportClimate.PerformClick()
        Answers.Enqueue(bathy)
        info.btnExportBathy.PerformClick()

        Dim lines() As String = File.ReadAllLines(flow)
        Assert.AreEqual(Days + 1, lines.Length)
        Assert.AreEqual("date,Streamflow (cfs)", lines(0))
        ' Dates are written in the same form as CStr of a Date under the current culture, so the
        ' expected text is built the same way.
        Assert.AreEqual(CStr(FirstDay) & ",2.5", lines(1))
        Assert.AreEqual(CStr(FirstDay.AddDays(Days - 1)) & ",2.5", lines(Days))
        lines = File.ReadAllLines(climate)
        Assert.AreEqual(Days + 1, lines.Length)
        Assert.AreEqual("date,precipitation(hundredths of inches), evaporation (hundredths of inches)", lines(0))
        Assert.AreEqual(CStr(FirstDay.AddDays(1)) & ",0,0", lines(2))
        ' Each contour line ends with a comma after the perimeter. The values are the three
        ' contours AddReservoir stores for capacity 100 and area 0.2.
        CollectionAssert.AreEqual({"elevation(ft), lake volume(Mgal), surface area (sq mi), perimeter in contact with sand and gravel (ft)",
                                   "100,0,0,1000,", "110,50,0.1,1000,", "120,100,0.2,1000,"}, File.ReadAllLines(bathy))

        ' A shorter daily record is exported as it is.
        info.Button6.PerformClick()
        Dim choose As frmSingleAnalysis = Shown(Of frmSingleAnalysis)()
        choose.cboSupplier.SelectedItem = "A Water"
        ' Both reservoirs belong to A Water, so Short is picked by exact name.
        choose.cboReservoir.SelectedIndex = choose.cboReservoir.FindStringExact("Short")
        choose.Button3.PerformClick()
        info = Shown(Of frmReservoirInfo)()
        Answers.Enqueue(flow)
        info.btnExportQ.PerformClick()
        Answers.Enqueue(climate)
        info.btnExportClimate.PerformClick()
        ' The last flow line is day 4, the fifth stored day, and the climate file has the header
        ' plus 5 lines: nothing is padded to Days.
        Assert.AreEqual(CStr(FirstDay.AddDays(4)) & ",1.5", File.ReadAllLines(flow).Last())
        Assert.AreEqual(6, File.ReadAllLines(climate).Length)
        CollectionAssert.IsEmpty(Messages)
    End Sub

    <Test>
    Public Sub ScalingFactorsEditRestoreAndStayOpenWhenEdited()
        AddSupplier(1, "A Water")
        AddReservoir("Alpha", 1, 100, 1, perimeter:=750, days:=0)
        Dim info As frmReservoirInfo = OpenInfo("A Water", Messages)
        info.Button7.PerformClick()
        Dim perim As frmPerim = Shown(Of frmPerim)()
        ' The boxes txtPerim0 to txtPerim2, one per contour, are direct children of the screen.
        ' Each shows the stored 750.
        Dim boxes As TextBox() = Enumerable.Range(0, 3).Select(Function(i) CType(perim.Controls("txtPerim" & i), TextBox)).ToArray()
        Assert.AreEqual({"750", "750", "750"}, boxes.Select(Function(b) b.Text).ToArray())
        Assert.AreEqual("120", perim.Controls("lblContour2").Text)
        Assert.IsTrue(boxes(2).ReadOnly)

        ' Button1 unlocks the boxes and Button3 puts back the stored value. Button2 then keeps an
        ' edited value and hides the screen without disposing it, so the edit is still there
        ' afterwards.
        perim.Button1.PerformClick()
        Assert.IsFalse(boxes(2).ReadOnly)
        boxes(2).Text = "10"
        perim.Button3.PerformClick()
        Assert.AreEqual("750", boxes(2).Text)
        Assert.IsTrue(boxes(2).ReadOnly)

        perim.Button1.PerformClick()
        boxes(1).Text = "20"
        perim.Button2.PerformClick()
        Assert.IsFalse(perim.Visible)
        Assert.IsFalse(perim.IsDisposed)
        Assert.AreEqual("20", boxes(1).Text)
        Assert.IsTrue(info.Visible)
    End Sub
End Class
