Imports FirmYield3

''' <summary>
''' Each test drives the new-reservoir form through its buttons as a user would, then counts rows in
''' the tables to show what a step stored or left out.
''' </summary>
<TestFixture>
Public Class AddReservoirTests
    Inherits FormTest

    ''' <summary>
    ''' Shows the analysis menu and clicks its Button4, then returns the frmNewRes that the click
    ''' put on screen, so each test starts from the same place.
    ''' </summary>
    Private Function OpenNewReservoir() As frmNewRes
        Dim menu As frmSelectAnalysis = Global.FirmYield3.My.MyProject.Forms.frmSelectAnalysis
        menu.Show()
        menu.Button4.PerformClick()
        Return Shown(Of frmNewRes)()
    End Function

    ''' <summary>
    ''' Capacity and txtDA are fixed at 100 and 10. The new-supplier fields are filled only when
    ''' "Add a new water supplier" is picked, so passing an empty newSupplier tests the
    ''' missing-supplier check. btnAddRes is clicked every time, so each call is one attempt to
    ''' store a reservoir.
    ''' </summary>
    Private Sub EnterReservoir(ByVal form As frmNewRes, ByVal name As String, ByVal supplier As String, Optional ByVal newSupplier As String = "New Water")
        form.txtResName.Text = name
        form.txtCapacity.Text = "100"
        form.txtDA.Text = "10"
        form.cboSupplierName.SelectedItem = supplier
        If supplier = "Add a new water supplier" Then
            form.txtNewSupplierName.Text = newSupplier
            form.txtTown.Text = "Springfield"
        End If
        form.btnAddRes.PerformClick()
    End Sub

    ''' <summary>
    ''' Writes a header and then one row per elevation, in the order given. Volume is 50 times the
    ''' row index, so BathymetryFile(100, 110, 120) gives volumes 0, 50 and 100. Every row has area
    ''' 0.1 and perimeter 200. Passing 100, 120, 110 keeps the volumes rising while the elevations
    ''' do not.
    ''' </summary>
    Private Function BathymetryFile(ParamArray elevations() As Integer) As String
        Return NewFile("bathy.txt", {"elevation,volume,area,perimeter"}.Concat(
            elevations.Select(Function(e, i) e & "," & (50 * i) & ",0.1,200")))
    End Function

    ''' <summary>
    ''' Finds each txtPUF box by name anywhere in the form's control tree and gives all twelve the
    ''' same factor. A factor of 1 sums to 12, while 0.9 sums to 10.8, which the checks test expects
    ''' to be refused.
    ''' </summary>
    Private Sub EnterFactors(ByVal factor As String)
        Dim form As frmAddNewResPUF = Shown(Of frmAddNewResPUF)()
        For month As Integer = 1 To 12
            form.Controls.Find("txtPUF" & month, True)(0).Text = factor
        Next
        form.btnContinue.PerformClick()
    End Sub

    <Test>
    Public Sub AddsReservoirWithNewSupplierBathymetryDailyDataAndFactors()
        Dim form As frmNewRes = OpenNewReservoir()
        EnterReservoir(form, "Quabbin", "Add a new water supplier")
        Dim resID As Integer = CInt(form.txtResID.Text)
        Answers.Enqueue(DailyFile("daily.txt", Days, 2.5))
        ' Cancel pressed while the rows are being written waits for the import.
        Dim clicked As Boolean = False
        ' Every 50 ms during the climate import, the timer looks for a status label starting with
        ' "Uploading". When it finds one, it stops itself before clicking Button1, so Cancel is
        ' pressed only once.
        Dim clicker As New Timer With {.Interval = 50}
        AddHandler clicker.Tick, Sub()
                                     If form.ToolStripStatusLabel1.Text.StartsWith("Uploading") Then
                                         clicker.Stop()
                                         form.Button1.PerformClick()
                                         clicked = True
                                     End If
                                 End Sub
        clicker.Start()
        Dim watch As Stopwatch = Stopwatch.StartNew()
        form.btnAddClimate.PerformClick()
        ' The import must end within 30 seconds even with Cancel pressed partway through. The
        ' later count of Days climate rows shows that the cancel did not cut the import short.
        Assert.Less(watch.Elapsed.TotalSeconds, 30)
        clicker.Dispose()
        Assert.IsTrue(clicked)
        Answers.Enqueue(BathymetryFile(100, 110, 120))
        form.btnAddBathy.PerformClick()
        ' Continue stays disabled after the climate and bathymetry steps and is enabled only once
        ' the peak usage factors are entered.
        Assert.IsFalse(form.btncontinue.Enabled)
        form.btnPUF.PerformClick()
        EnterFactors("1")
        Assert.IsTrue(form.btncontinue.Enabled)
        form.btncontinue.PerformClick()

        CollectionAssert.IsEmpty(Messages)
        Assert.AreEqual(1, Count("tblMainReservoirTable", "SupplierID", 9999999))
        Assert.AreEqual(1, Count("tblPublicWaterSuppliers", "PublicWaterSupplierID", 9999999))
        ' The expected counts are three contours for the three elevations, one climate row and one
        ' streamflow row per day, and twelve monthly water-use rows.
        Assert.AreEqual(3, Count("tblBathyHpsoInterp", "Reservoir_ID", resID))
        Assert.AreEqual(Days, Count("tblDailyClimate", "ReservoirID", resID))
        Assert.AreEqual(Days, Count("tblDailyStreamflow", "ResID", resID))
        Assert.AreEqual(12, Count("tblWaterUse", "ResID", resID))

        ' Going back through the menu to the single-analysis chooser checks that the new supplier
        ' now lists the new reservoir.
        Shown(Of frmSelectAnalysis)().Button1.PerformClick()
        Dim choose As frmSingleAnalysis = Shown(Of frmSingleAnalysis)()
        choose.cboSupplier.SelectedItem = "New Water"
        Assert.AreEqual("Quabbin", choose.cboReservoir.Text)
    End Sub

    <Test>
    Public Sub ChecksShowTheirMessagesAndStoreNothing()
        AddSupplier(7, "Old Water")
        AddReservoir("Wachusett", 7, 100, 1, days:=0)
        Dim form As frmNewRes = OpenNewReservoir()
        ' Each of these attempts fails exactly one check, in order: an empty name, the duplicate
        ' name Wachusett, a new supplier with no name, and a non-numeric PALIS. A count of 1
        ' afterwards shows that only Wachusett was stored.
        EnterReservoir(form, "", "Old Water")
        EnterReservoir(form, "Wachusett", "Old Water")
        EnterReservoir(form, "Quabbin", "Add a new water supplier", "")
        form.txtPALIS.Text = "x"
        EnterReservoir(form, "Quabbin", "Old Water")
        form.txtPALIS.Text = ""
        Assert.AreEqual(1, Count("tblMainReservoirTable", "1", 1))

        EnterReservoir(form, "Quabbin", "Old Water")
        Dim resID As Integer = CInt(form.txtResID.Text)
        Assert.AreEqual(2, Count("tblMainReservoirTable", "SupplierID", 7))
        ' Contours out of order, a daily file one day short, and a file with text where a number
        ' belongs each raise their message. After that, 0.9 factors fail the sum.
        Answers.Enqueue(BathymetryFile(100, 120, 110))
        form.btnAddBathy.PerformClick()
        Answers.Enqueue(DailyFile("short.txt", Days - 1, 1))
        form.btnAddClimate.PerformClick()
        Answers.Enqueue(NewFile("text.txt", {"header", "10/1/1960,0,0,lots"}))
        form.btnAddClimate.PerformClick()
        form.btnPUF.PerformClick()
        EnterFactors("0.9")

        ' Messages must arrive in exactly this order, one for each failed attempt above, and the
        ' zero counts below show that none of them wrote rows.
        CollectionAssert.AreEqual({"Please enter a value for Reservoir Name",
            "The reservoir name you have entered is already in the database.  Please enter a new name for this reservoir",
            "Please enter a water supplier", "Value for PALIS code must be numeric",
            "Contour data must be in increasing order.  Please sort data file and try again",
            "Daily precipitation, evaporation, and streamflow data must be entered for the entire simulation period, October 1, 1960 - September 30, 2004",
            "Error reading daily data file.  Please check file and try again or press Cancel to exit.",
            "Peak usage factors must add up to 12"}, Messages)
        Assert.AreEqual(0, Count("tblBathyHpsoInterp", "Reservoir_ID", resID))
        Assert.AreEqual(0, Count("tblDailyClimate", "ReservoirID", resID))
        Assert.AreEqual(0, Count("tblWaterUse", "ResID", resID))
    End Sub

    <Test>
    Public Sub CancelDeletesWhatTheStepsStored()
        Dim form As frmNewRes = OpenNewReservoir()
        EnterReservoir(form, "Quabbin", "Add a new water supplier")
        Dim resID As Integer = CInt(form.txtResID.Text)
        Answers.Enqueue(BathymetryFile(100, 110, 120))
        form.btnAddBathy.PerformClick()
        Answers.Enqueue(DailyFile("daily.txt", Days, 1))
        form.btnAddClimate.PerformClick()
        form.btnPUF.PerformClick()
        EnterFactors("1")
        ' Button1 after every step has stored its data must remove all of it, including the new
        ' supplier, and bring the menu back into view.
        form.Button1.PerformClick()

        Assert.AreEqual(0, Count("tblMainReservoirTable", "1", 1))
        Assert.AreEqual(0, Count("tblPublicWaterSuppliers", "1", 1))
        Assert.AreEqual(0, Count("tblBathyHpsoInterp", "Reservoir_ID", resID))
        Assert.AreEqual(0, Count("tblDailyClimate", "ReservoirID", resID))
        Assert.AreEqual(0, Count("tblDailyStreamflow", "ResID", resID))
        Assert.AreEqual(0, Count("tblWaterUse", "ResID", resID))
        Assert.IsTrue(Shown(Of frmSelectAnalysis)().Visible)
    End Sub
End Class
